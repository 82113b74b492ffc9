' Exposes the columns of one C_ZaiKamokuZandakaAndKoteihi row as properties, mostly in pairs that
' share one column: an N-prefixed Object property that reads and writes the stored value
' untouched, and a Decimal property that reads it through NDec and writes a Decimal. Every
' accessor finds its column by taking ColumnName from the matching column object on
' tableC_ZaiKamokuZandakaAndKoteihi and indexing the row by that name, so that field must be set
' for any access to work. The Decimal getters turn an InvalidCastException from the read into a
' StrongTypingException. No state is kept beyond the row's own cells, and the accessors can be
' called in any order.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet

    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal view of the HasseiGaku7 column. The getter passes the stored value, which may be
        ''' DBNull, to NDec. The setter takes only a Decimal, so clearing this cell to DBNull needs
        ''' an Object-typed assignment to the row instead.
        ''' </summary>
        Public Property HasseiGaku7() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from NDec or from the
                ' column lookup reaches the caller unchanged.
                Try 
                    ' Me(...) is the DataRow default indexer keyed by column name. An unknown name
                    ' raises ArgumentException, which this catch does not handle. The name is
                    ' looked up again on every read.
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName))
                Catch e As System.InvalidCastException
                    ' StrongTypingException is the System.Data type for failed typed-row access.
                    ' The original exception becomes its InnerException, so the real cause stays
                    ' visible even though the message always says the value is DBNull.
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Because value is a Decimal, this setter can never store DBNull. The usual
                ' DataRow assignment rules still apply, such as the exception raised when the
                ' column is read-only.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Zandaka7. The getter returns exactly what the cell holds,
        ''' DBNull.Value included, without calling NDec. Callers that must tell an empty cell from a
        ''' number should test this property, not Zandaka7.
        ''' </summary>
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName)
            End Get
            Set
                ' Accepts any Object, which makes this the way to write DBNull.Value into
                ' Zandaka7. Non-Decimal values are left to the column's own type handling when the
                ' row stores them.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same cell as NZandaka7. The two properties never disagree about what is stored; they
        ''' differ only in how the value is typed on the way out.
        ''' </summary>
        Public Property Zandaka7() As Decimal
            Get
                Try 
                    ' The conversion happens inside the Try, so a cell value that NDec rejects
                    ' with InvalidCastException ends up in the Catch below.
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Koteihi7. Neither accessor goes through NDec or the StrongTypingException
        ''' wrapping, so reading a DBNull cell here does not throw.
        ''' </summary>
        Public Property NKoteihi7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading this when the Koteihi7 cell is DBNull depends on NDec. If NDec raises
        ''' InvalidCastException, the caller gets StrongTypingException; otherwise the caller gets
        ''' whatever NDec returns.
        ''' </summary>
        Public Property Koteihi7() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes into the same cell that NKoteihi7 reads, so the value is visible there at
                ' once.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the boxed stored value. A caller converting it with CDec must first rule out
        ''' DBNull.Value, which CDec cannot convert.
        ''' </summary>
        Public Property NHendohi7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NHendohi7. A value set here is visible through NHendohi7 straight
        ''' away, because both index the row by the same Hendohi7 column name.
        ''' </summary>
        Public Property Hendohi7() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class derives KoteihiRuikei7 from Koteihi7 or any other column. The cell
        ''' holds whatever was last assigned or loaded, and this getter returns it unchanged.
        ''' </summary>
        Public Property NKoteihiRuikei7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Gives arithmetic callers a Decimal directly. The Try covers only the read and conversion
        ''' in the getter; the setter has no exception handling.
        ''' </summary>
        Public Property KoteihiRuikei7() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HendohiRuikei7. As with KoteihiRuikei7, no running total is computed here;
        ''' any accumulation must be written in by the caller.
        ''' </summary>
        Public Property NHendohiRuikei7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same column as NHendohiRuikei7. Prefer this property when a number is required and a
        ''' DBNull cell should surface as an exception rather than as DBNull.Value.
        ''' </summary>
        Public Property HendohiRuikei7() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 8-suffixed group has separate KarikataHasseiGaku8 and KashikataHasseiGaku8 columns
        ''' beside HasseiGaku8. None of the three is computed from the others in this class, so
        ''' keeping them consistent is the writer's job.
        ''' </summary>
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of KarikataHasseiGaku8 through NDec. An InvalidCastException on the way out
        ''' is rewrapped the same way as in every other Decimal property.
        ''' </summary>
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku8. The Object setter is the only one of this pair that
        ''' can store DBNull.Value.
        ''' </summary>
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting this and KarikataHasseiGaku8 does not update HasseiGaku8. Any relation between
        ''' the three has to be applied by separate assignments.
        ''' </summary>
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku8. Reading it never converts, so DBNull and any other stored
        ''' value come back as they are.
        ''' </summary>
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of HasseiGaku8. Each call looks up the column name afresh and calls NDec
        ''' again; nothing is cached between calls.
        ''' </summary>
        Public Property HasseiGaku8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka8. Use this to check for DBNull.Value before relying on Zandaka8.
        ''' </summary>
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the Zandaka8 cell. Assigning here overwrites whatever NZandaka8 last
        ''' stored, DBNull included.
        ''' </summary>
        Public Property Zandaka8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Koteihi8. It follows the same pattern as NKoteihi7 but uses the Koteihi8
        ''' column object.
        ''' </summary>
        Public Property NKoteihi8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read and write of Koteihi8. Only the column object differs from Koteihi7, so a
        ''' change to one block has to be repeated for every numbered suffix.
        ''' </summary>
        Public Property Koteihi8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to Hendohi8. It returns the stored cell value without calling NDec.
        ''' </summary>
        Public Property NHendohi8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Hendohi8 cell reaches NDec here. What comes back is NDec's result, or a
        ''' StrongTypingException if NDec raises InvalidCastException.
        ''' </summary>
        Public Property Hendohi8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KoteihiRuikei8. Its value is independent of KoteihiRuikei7 as far as this
        ''' class goes; no suffix reads another suffix's column.
        ''' </summary>
        Public Property NKoteihiRuikei8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KoteihiRuikei8. It is read through the same Try/Catch shape, so the same
        ''' exception contract applies.
        ''' </summary>
        Public Property KoteihiRuikei8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HendohiRuikei8. The Object setter hands its value to the DataRow indexer
        ''' without any check.
        ''' </summary>
        Public Property NHendohiRuikei8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HendohiRuikei8. The setter cannot clear the cell; use NHendohiRuikei8
        ''' with DBNull.Value for that.
        ''' </summary>
        Public Property HendohiRuikei8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 9-suffixed group repeats the 8 layout column for column. Each property here indexes
        ''' only the column object with the matching 9 suffix.
        ''' </summary>
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of KarikataHasseiGaku9. Only InvalidCastException is converted; an
        ''' ArgumentException from a wrong column name is not.
        ''' </summary>
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku9, returning DBNull.Value unchanged when the cell is
        ''' empty.
        ''' </summary>
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NKashikataHasseiGaku9, sharing one cell with it.
        ''' </summary>
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku9. Like the 8 suffix, it is stored independently of the debit
        ''' and credit columns beside it.
        ''' </summary>
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of HasseiGaku9 through NDec, with cast failures rewrapped as
        ''' StrongTypingException.
        ''' </summary>
        Public Property HasseiGaku9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka9 for callers that need to see DBNull.
        ''' </summary>
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka9. The setter writes a Decimal, and reading it back through
        ''' NZandaka9 returns the stored value unconverted.
        ''' </summary>
        Public Property Zandaka9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Koteihi9.
        ''' </summary>
        Public Property NKoteihi9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Koteihi9. This getter and its NKoteihi9 partner resolve to the same
        ''' column name.
        ''' </summary>
        Public Property Koteihi9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Hendohi9. Assigning Nothing through this setter is passed to the indexer
        ''' as is; the indexer's handling of Nothing applies.
        ''' </summary>
        Public Property NHendohi9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Hendohi9 through NDec.
        ''' </summary>
        Public Property Hendohi9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KoteihiRuikei9. No value is carried over from KoteihiRuikei8; each
        ''' suffix's cell is set on its own.
        ''' </summary>
        Public Property NKoteihiRuikei9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KoteihiRuikei9.
        ''' </summary>
        Public Property KoteihiRuikei9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HendohiRuikei9.
        ''' </summary>
        Public Property NHendohiRuikei9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HendohiRuikei9. The same StrongTypingException contract applies as for
        ''' every other Decimal property here.
        ''' </summary>
        Public Property HendohiRuikei9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 10-suffixed group starts here and follows the same column layout as 8 and 9.
        ''' </summary>
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of KarikataHasseiGaku10. The getter converts through NDec; the setter
        ''' stores a Decimal directly.
        ''' </summary>
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku10, the only way in this pair to store or see
        ''' DBNull.Value.
        ''' </summary>
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku10. Writing here does not touch HasseiGaku10.
        ''' </summary>
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku10.
        ''' </summary>
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku10, with cast failures rewrapped and the original kept as
        ''' InnerException.
        ''' </summary>
        Public Property HasseiGaku10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of Zandaka10.
        ''' </summary>
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka10. Both accessors name the column through Zandaka10Column, so
        ''' renaming that column keeps the pair in step.
        ''' </summary>
        Public Property Zandaka10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Koteihi10. The getter returns the cell as stored, and the setter accepts
        ''' any Object, including DBNull.Value to clear the cell.
        ''' </summary>
        Public Property NKoteihi10() As Object
            Get
                ' No conversion happens here, so an empty cell comes back as DBNull.Value rather
                ' than raising an exception.
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName)
            End Get
            Set
                ' The value goes to the DataRow indexer unchecked. A value the column's type
                ' cannot hold is rejected there, not in this property.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
