' Gives typed access to the KessanNashi amount columns numbered 3 to 7 in one row of the
' C_ZaiBumonZandaka table. Most columns have two properties: an N-prefixed one that reads and
' writes the raw Object in the row, so DBNull passes through untouched, and a plain one that reads
' through NullReplace.NDec to return a Decimal and writes a Decimal. Every property finds its
' column by name through the column objects on the row's tableC_ZaiBumonZandaka field, so that
' field must refer to the owning table before any property is used. A cast failure during a
' Decimal read is rethrown as StrongTypingException, with the original as its inner exception.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw

Partial Public Class CZaiBumonZandakaData
  Inherits DataSet

  Partial Public Class C_ZaiBumonZandakaRow
    Inherits DataRow

    ''' <summary>
    ''' Decimal view of the KarikataHasseiGaku3KessanNashi column. The getter passes the stored
    ''' object to NullReplace.NDec and returns its result. The setter boxes the Decimal and stores
    ''' it through the DataRow indexer, which raises the table's ColumnChanging and ColumnChanged
    ''' events.
    ''' </summary>
    Public Property KarikataHasseiGaku3KessanNashi() As Decimal
      Get
        ' Only InvalidCastException is caught. An ArgumentException from an unknown column name,
        ' or any other exception from NDec, reaches the caller unchanged.
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          ' The cast failure is wrapped with the fixed message and kept as the inner exception, so
          ' code that catches StrongTypingException can still inspect the original cause.
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        ' A Decimal setter has no way to store DBNull. Clearing a column needs the N-prefixed
        ' Object property of the same column.
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Raw Object view of the KashikataHasseiGaku3KessanNashi column. Use it when the caller must
    ''' tell a stored DBNull apart from a number, because nothing is converted on read.
    ''' </summary>
    Public Property NKashikataHasseiGaku3KessanNashi() As Object
      Get
        ' The string indexer returns the row's default version: the proposed value while BeginEdit
        ' is in progress, otherwise the current one. DBNull.Value comes back as is, so test for it
        ' before casting.
        Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        ' Accepts any object, including DBNull.Value to clear the column. The DataRow, not this
        ' property, decides whether the value fits the column's type.
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Shares storage with NKashikataHasseiGaku3KessanNashi, so a write through either property is
    ''' seen by the other at once.
    ''' </summary>
    Public Property KashikataHasseiGaku3KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        ' Example: assigning 1500.25 here stores a boxed Decimal 1500.25, and
        ' NKashikataHasseiGaku3KessanNashi then returns that same boxed value as an Object.
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HasseiGaku3KessanNashi. No relation between this column and the Karikata or
    ''' Kashikata columns is computed or checked here; each setter in this class writes exactly one
    ''' column.
    ''' </summary>
    Public Property NHasseiGaku3KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        ' On a row whose RowState is Unchanged, a write through this setter marks the row
        ' Modified, so a later AcceptChanges or RejectChanges acts on it.
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HasseiGaku3KessanNashi, built the same way as the other Decimal properties:
    ''' read through NDec, write a boxed Decimal.
    ''' </summary>
    Public Property HasseiGaku3KessanNashi() As Decimal
      Get
        Try
          ' The column name is taken from the table's column object on every call rather than
          ' written out as text, so the lookup follows whatever name that column carries.
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of Zandaka3KessanNashi. Writing HasseiGaku3KessanNashi or the Karikata and
    ''' Kashikata columns does not update this value; callers that keep them consistent must set it
    ''' themselves.
    ''' </summary>
    Public Property NZandaka3KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        ' On a deleted row, the DataRow indexer throws DeletedRowInaccessibleException, and so
        ' does the getter above.
        Me(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of Zandaka3KessanNashi. If the row was deleted, the indexer fails before NDec
    ''' runs, and that exception is not caught here.
    ''' </summary>
    Public Property Zandaka3KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuHasseiGaku3KessanNashi, the raw counterpart of the Decimal property that
    ''' follows.
    ''' </summary>
    Public Property NHaifuHasseiGaku3KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuHasseiGaku3KessanNashi. A sign is never checked or adjusted, so
    ''' negative amounts are stored and returned as given.
    ''' </summary>
    Public Property HaifuHasseiGaku3KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuRuikeiGaku3KessanNashi. It stores what it is given without adding to any
    ''' earlier value, so any running total has to be worked out by the caller before it is written.
    ''' </summary>
    Public Property NHaifuRuikeiGaku3KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuRuikeiGaku3KessanNashi. This is the last of the six columns carrying
    ''' suffix 3.
    ''' </summary>
    Public Property HaifuRuikeiGaku3KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The same six columns, Karikata, Kashikata, Hassei, Zandaka, HaifuHassei and HaifuRuikei, now
    ''' repeat with suffix 4, with the same getter and setter scheme. Each suffix maps to its own
    ''' separate column.
    ''' </summary>
    Public Property NKarikataHasseiGaku4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KarikataHasseiGaku4KessanNashi. A value written to the suffix 3 column of
    ''' the same name never appears here.
    ''' </summary>
    Public Property KarikataHasseiGaku4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of KashikataHasseiGaku4KessanNashi. When the column holds DBNull, this returns
    ''' DBNull.Value while the Decimal property below hands that same object to NDec.
    ''' </summary>
    Public Property NKashikataHasseiGaku4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KashikataHasseiGaku4KessanNashi. Within one BeginEdit, a value written here
    ''' is read back from the proposed version until EndEdit or CancelEdit.
    ''' </summary>
    Public Property KashikataHasseiGaku4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HasseiGaku4KessanNashi. If the column is marked read-only, the DataRow
    ''' rejects writes through both this setter and the Decimal one.
    ''' </summary>
    Public Property NHasseiGaku4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HasseiGaku4KessanNashi, through the same NDec conversion and exception
    ''' wrapping as its siblings.
    ''' </summary>
    Public Property HasseiGaku4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of Zandaka4KessanNashi, for callers that need to see DBNull rather than a
    ''' converted number.
    ''' </summary>
    Public Property NZandaka4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of Zandaka4KessanNashi. Like the other columns, it holds only what was last
    ''' assigned and is not derived from the Hassei columns.
    ''' </summary>
    Public Property Zandaka4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuHasseiGaku4KessanNashi. Assigning DBNull.Value here is the only way in
    ''' this class to clear the column.
    ''' </summary>
    Public Property NHaifuHasseiGaku4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuHasseiGaku4KessanNashi. Decimal holds amounts exactly, so a value such
    ''' as 0.1 written here reads back as 0.1 in the N view.
    ''' </summary>
    Public Property HaifuHasseiGaku4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuRuikeiGaku4KessanNashi, the raw counterpart of the last Decimal property
    ''' for suffix 4.
    ''' </summary>
    Public Property NHaifuRuikeiGaku4KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuRuikeiGaku4KessanNashi, closing the suffix 4 group.
    ''' </summary>
    Public Property HaifuRuikeiGaku4KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The six-column pattern continues with suffix 5. Object view of
    ''' KarikataHasseiGaku5KessanNashi.
    ''' </summary>
    Public Property NKarikataHasseiGaku5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KarikataHasseiGaku5KessanNashi. Every read performs a name lookup in the
    ''' table's column collection followed by the NDec conversion.
    ''' </summary>
    Public Property KarikataHasseiGaku5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of KashikataHasseiGaku5KessanNashi. The setter stores the value as given,
    ''' without converting it to Decimal first.
    ''' </summary>
    Public Property NKashikataHasseiGaku5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KashikataHasseiGaku5KessanNashi, sharing one stored cell with the Object
    ''' property above.
    ''' </summary>
    Public Property KashikataHasseiGaku5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HasseiGaku5KessanNashi.
    ''' </summary>
    Public Property NHasseiGaku5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HasseiGaku5KessanNashi. An InvalidCastException raised during the read
    ''' becomes StrongTypingException; other failures do not.
    ''' </summary>
    Public Property HasseiGaku5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of Zandaka5KessanNashi.
    ''' </summary>
    Public Property NZandaka5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of Zandaka5KessanNashi. Writing it fires the table's column change events once
    ''' per assignment, even if the value does not change.
    ''' </summary>
    Public Property Zandaka5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuHasseiGaku5KessanNashi.
    ''' </summary>
    Public Property NHaifuHasseiGaku5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuHasseiGaku5KessanNashi.
    ''' </summary>
    Public Property HaifuHasseiGaku5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuRuikeiGaku5KessanNashi.
    ''' </summary>
    Public Property NHaifuRuikeiGaku5KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuRuikeiGaku5KessanNashi, the last suffix 5 column.
    ''' </summary>
    Public Property HaifuRuikeiGaku5KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Suffix 6 begins, with the same six columns. Object view of KarikataHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property NKarikataHasseiGaku6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KarikataHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property KarikataHasseiGaku6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of KashikataHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property NKashikataHasseiGaku6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KashikataHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property KashikataHasseiGaku6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HasseiGaku6KessanNashi.
    ''' </summary>
    Public Property NHasseiGaku6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HasseiGaku6KessanNashi.
    ''' </summary>
    Public Property HasseiGaku6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of Zandaka6KessanNashi.
    ''' </summary>
    Public Property NZandaka6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of Zandaka6KessanNashi.
    ''' </summary>
    Public Property Zandaka6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property NHaifuHasseiGaku6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuHasseiGaku6KessanNashi.
    ''' </summary>
    Public Property HaifuHasseiGaku6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of HaifuRuikeiGaku6KessanNashi.
    ''' </summary>
    Public Property NHaifuRuikeiGaku6KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of HaifuRuikeiGaku6KessanNashi, closing the suffix 6 group.
    ''' </summary>
    Public Property HaifuRuikeiGaku6KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Suffix 7 begins. Object view of KarikataHasseiGaku7KessanNashi, working like the earlier
    ''' N-prefixed properties.
    ''' </summary>
    Public Property NKarikataHasseiGaku7KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Decimal view of KarikataHasseiGaku7KessanNashi. If tableC_ZaiBumonZandaka is Nothing, this
    ''' fails with NullReferenceException before the Try block can wrap anything.
    ''' </summary>
    Public Property KarikataHasseiGaku7KessanNashi() As Decimal
      Get
        Try
          Return NullReplace.NDec(Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
        Catch e As System.InvalidCastException
          Throw New System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object view of KashikataHasseiGaku7KessanNashi. Its getter returns DBNull.Value unchanged,
    ''' so callers cast only after checking for it.
    ''' </summary>
    Public Property NKashikataHasseiGaku7KessanNashi() As Object
      Get
        Return Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Value
      End Set
    End Property

  End Class

End Class
