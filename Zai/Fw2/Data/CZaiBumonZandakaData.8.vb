' Gives each row of the C_ZaiBumonZandaka table typed access to its amount columns, and null tests
' and resets for its code, kubun, ID and KessanNashi columns. Amounts come in pairs: an N-prefixed
' Object property reads and writes the raw cell, DBNull included. A Decimal property passes that
' cell through NullReplace.NDec, converts the result, and wraps cast failures in
' StrongTypingException. Every accessor gets its column object from the row's
' tableC_ZaiBumonZandaka reference and then indexes the row by ColumnName, so both halves of each
' pair shown read and write the same cell. The IsXNull and SetXNull pairs test for DBNull or store
' it directly, without going through any typed property.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

#Region " Row class "
    Partial Public Class C_ZaiBumonZandakaRow
        Inherits DataRow

        '���޺���
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                ' Only InvalidCastException is caught, so other exception types propagate
                ' unwrapped to the caller. These include an OverflowException from a value beyond
                ' Decimal's range, or any other failure raised inside NDec.
                Try
                    ' Under Option Strict Off, CType on an Object uses VB's runtime conversion
                    ' rules. For example, if NDec returns a stored 1500.25, the getter yields
                    ' 1500.25D. If NDec returns something VB cannot turn into a Decimal, the cast
                    ' throws and the handler below runs.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    ' The failure is rethrown as StrongTypingException, the System.Data type used
                    ' for unreadable values in typed rows. The original cast error is kept as
                    ' InnerException. The message text is kept as it stands.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The value is boxed into the cell through the DataRow indexer. This raises the
                ' table's column-change events, and an Unchanged row becomes Modified. A Decimal
                ' cannot carry DBNull, so this setter can never clear the amount.
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                ' Returns the cell exactly as stored, so an empty amount arrives as DBNull.Value
                ' and not as a number. Callers must test for it before doing arithmetic.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Accepts any Object, DBNull.Value included, so this is how HaifuRuikeiGaku11 can
                ' be cleared. A value the column cannot store makes the DataRow indexer throw an
                ' ArgumentException.
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                ' This getter and NHaifuRuikeiGaku11 both resolve to HaifuRuikeiGaku11Column, so
                ' they are two views of one cell.
                Try
                    ' After NHaifuRuikeiGaku11 = 2000D, this returns 2000D. After
                    ' NHaifuRuikeiGaku11 = DBNull.Value, the result depends entirely on what NDec
                    ' yields for DBNull, because CType only sees NDec's output.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    ' Reached only when CType rejects NDec's result. The rejected conversion stays
                    ' available for diagnosis through InnerException.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing here also changes what NHaifuRuikeiGaku11 returns. Storing 0D leaves a
                ' real zero in the cell, which an IsNull test on this column would report as
                ' present, not null.
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName) = Value
            End Set
        End Property
        '���蔭�����'��ٰ
        Public Property NKarikataHasseiGaku12() As Object
            Get
                ' The 12 group starts with the Karikata amount. The raw cell comes back
                ' unconverted, so DBNull is visible here but never from the Decimal getter.
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' The Object setter can restore DBNull.Value on KarikataHasseiGaku12, which the
                ' Decimal setter cannot. Without it, a caller could never mark the amount as
                ' absent again.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '���蔭�����'��ٰ
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    ' Conversion and error wrapping are the same as in every typed getter in this
                    ' class. Any change in what NDec returns therefore changes the results of all
                    ' of them at once.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Overwrites the cell that NKarikataHasseiGaku12 reads. There is no separate typed
                ' copy, so a later read through either property sees this value.
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '����������'��ٰ
        Public Property NKashikataHasseiGaku12() As Object
            Get
                ' Raw Kashikata cell for the 12 group, returned as stored, DBNull included.
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '����������'��ٰ
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    ' A caller combining the typed Karikata and Kashikata getters gets plain
                    ' Decimal arithmetic; for example, 300D and 120D give a difference of 180D.
                    ' The row itself stores no such difference.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writes only KashikataHasseiGaku12Column. No other cell is recalculated when this
                ' amount changes.
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '��������
        Public Property NHasseiGaku12() As Object
            Get
                ' HasseiGaku12 is a column of its own. The raw value returned here is whatever was
                ' last written to it, not something computed from the Karikata and Kashikata
                ' cells.
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '��������
        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    ' Converts HasseiGaku12 independently of the Karikata and Kashikata cells.
                    ' Nothing in these accessors keeps the three consistent; any relation between
                    ' them must be kept by the code that writes them.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Setting HasseiGaku12 does not touch Zandaka12 or the Haifu cells. Each amount in
                ' the group is written separately.
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '�c��
        Public Property NZandaka12() As Object
            Get
                ' Raw Zandaka12 cell. Like the other N getters, it exposes DBNull so callers can
                ' tell a missing balance apart from a converted value.
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        '�c��
        Public Property Zandaka12() As Decimal
            Get
                Try
                    ' Zandaka12 is read straight from its own column. No accessor here derives it
                    ' from HasseiGaku12 or from the 11 or 13 groups.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Stores the balance exactly as given. A negative Decimal is written unchanged,
                ' because the setter checks neither sign nor range.
                Me(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        '���޺���
        Public Property NHaifuHasseiGaku12() As Object
            Get
                ' Raw HaifuHasseiGaku12 cell, paired with the typed getter below on the same
                ' column.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '���޺���
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try
                    ' Same NDec-then-CType path. For example, a stored 75 comes back as 75D.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                ' Raw HaifuRuikeiGaku12 cell. Writing DBNull.Value through the setter below is the
                ' only way shown to empty it.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try
                    ' Typed HaifuRuikeiGaku12. HaifuHasseiGaku12 is a separate cell, so nothing
                    ' here adds one to the other.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName) = Value
            End Set
        End Property
        '���蔭�����'��ٰ
        Public Property NKarikataHasseiGaku13() As Object
            Get
                ' The 13 group repeats the accessor layout of the 12 group. It uses
                ' KarikataHasseiGaku13Column for both the raw and the typed accessor.
                Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '���蔭�����'��ٰ
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    ' Reads KarikataHasseiGaku13 through NDec and CType. An InvalidCastException
                    ' is wrapped here, and an OverflowException is not.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '����������'��ٰ
        Public Property NKashikataHasseiGaku13() As Object
            Get
                ' Raw Kashikata cell for the 13 group.
                Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '����������'��ٰ
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    ' Typed Kashikata amount for the 13 group. Its conversion failures surface as
                    ' StrongTypingException, not as InvalidCastException.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '��������
        Public Property NHasseiGaku13() As Object
            Get
                ' Raw HasseiGaku13 cell, independent of the Karikata and Kashikata cells of the
                ' same group.
                Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '��������
        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    ' Converts HasseiGaku13. The conversion does not depend on HasseiGaku12 or on
                    ' any other group.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '�c��
        Public Property NZandaka13() As Object
            Get
                ' Raw Zandaka13 cell, DBNull included.
                Return Me(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
        '�c��
        Public Property Zandaka13() As Decimal
            Get
                Try
                    ' Typed Zandaka13. A value NDec returns that CType cannot convert raises
                    ' StrongTypingException with the cast error inside.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
        '���޺���
        Public Property NHaifuHasseiGaku13() As Object
            Get
                ' Raw HaifuHasseiGaku13 cell.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '���޺���
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try
                    ' Typed HaifuHasseiGaku13, using the same conversion path as every other
                    ' Decimal getter here.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                ' Raw HaifuRuikeiGaku13 cell. Its setter below is the way to clear it to DBNull.
                Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName) = Value
            End Set
        End Property
        '��ٰ������޺���
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try
                    ' Typed HaifuRuikeiGaku13 and the last amount accessor in this part. It reads
                    ' the same cell as NHaifuRuikeiGaku13.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull by column name returns True only for DBNull. A stored zero or any other
        ''' real value counts as present.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName)
        End Function

        Public Sub SetBumonCodeNull()
            ' Convert.DBNull is DBNull.Value. If the column disallows DBNull, the write throws
            ' NoNullAllowedException instead of clearing BumonCode.
            Me(Me.tableC_ZaiBumonZandaka.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeNull() As Boolean
            ' A True result here is the signal that KamokuCode holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeNull()
            ' Clears KamokuCode by storing DBNull.Value through the indexer. This marks an
            ' Unchanged row as Modified, just as a normal write does.
            Me(Me.tableC_ZaiBumonZandaka.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeCharNull() As Boolean
            ' KamokuCodeChar is tested separately from KamokuCode. Either one can be null while
            ' the other holds a value.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiBumonZandaka.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuHyojiNameNull() As Boolean
            ' Tests KamokuHyojiName for DBNull only. Its text content is not examined.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiBumonZandaka.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKariKashiKbnNull() As Boolean
            ' Checks whether KariKashiKbn holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName)
        End Function

        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiBumonZandaka.KariKashiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyoKbnNull() As Boolean
            ' Checks whether HyoKbn holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName)
        End Function

        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiBumonZandaka.HyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLevelKbnNull() As Boolean
            ' Checks whether LevelKbn holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName)
        End Function

        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiBumonZandaka.LevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsSeifuKbnNull() As Boolean
            ' Checks whether SeifuKbn holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName)
        End Function

        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiBumonZandaka.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShukeisakiNaibuIDNull() As Boolean
            ' Tests the ShukeisakiNaibuID cell for DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetShukeisakiNaibuIDNull()
            ' Clearing ShukeisakiNaibuID uses the same DBNull write as the other Set...Null
            ' methods, so the same NoNullAllowedException rule applies.
            Me(Me.tableC_ZaiBumonZandaka.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            ' The KessanNashi group begins here. Each of its columns gets an IsNull test and a
            ' DBNull reset, all located through the same table reference.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            ' After this call, IsKarikataHasseiGaku1KessanNashiNull returns True until another
            ' value is written to that column.
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            ' Tests HasseiGaku1KessanNashi on its own. The Karikata and Kashikata KessanNashi
            ' cells of group 1 are not consulted.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka1KessanNashiNull() As Boolean
            ' Tests Zandaka1KessanNashi for DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku1KessanNashiNull() As Boolean
            ' Tests HaifuHasseiGaku1KessanNashi for DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku1KessanNashiNull() As Boolean
            ' Tests HaifuRuikeiGaku1KessanNashi for DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            ' KessanNashi group 2 starts here, with the same six columns in the same order as
            ' group 1.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku2KessanNashiNull()
            ' Resets HasseiGaku2KessanNashi alone. The other group 2 cells keep their values.
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            ' KessanNashi group 3 starts here, again with the same six-column order.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka3KessanNashiNull() As Boolean
            ' Tests Zandaka3KessanNashi for DBNull.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            ' KessanNashi group 4 starts here.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka4KessanNashiNull()
            ' Resets Zandaka4KessanNashi to DBNull, subject to the column allowing nulls.
            Me(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku4KessanNashiNull()
            ' Resets HaifuRuikeiGaku4KessanNashi, the last column of group 4.
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            ' KessanNashi group 5 starts here with the Karikata column, tested by name like every
            ' other IsNull check in this row class.
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

    End Class
#End Region

End Class
