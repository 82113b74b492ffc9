' Adds typed and untyped accessors to a DataRow subclass nested in a DataSet, each reading or
' writing one column of its table by that column's name. Most columns get a pair of properties.
' The N-prefixed Object property passes the cell through exactly as stored, DBNull included. The
' typed String, Integer or Decimal property converts the cell with NStr, NInt or NDec from the
' imported NullReplace module. Every typed getter turns an InvalidCastException from that
' conversion into a StrongTypingException that carries the original exception. All column objects
' come through the row's tableC_ZaiProjectGokeiZandaka reference, so every property raises
' NullReferenceException if that reference is Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class CZaiProjectGokeiZandakaData
  Inherits DataSet

  Partial Public Class C_ZaiProjectGokeiZandakaRow
    Inherits DataRow


    ''' <summary>
    ''' String access to KamokuKbn. The name is taken from the table's column object on each call
    ''' and resolved through DataRow's string indexer, so the row follows whatever name that column
    ''' currently has. Only this typed form is declared here.
    ''' </summary>
    Public Property KamokuKbn() As String
      Get
        ' Only InvalidCastException is caught. Any other exception raised while reading or
        ' converting the cell reaches the caller unchanged.
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName))
        Catch e As InvalidCastException
          ' Wraps the cast failure in StrongTypingException, the type typed DataSet rows use for
          ' unreadable cells. The original stays as InnerException, so the type of the value that
          ' failed can still be inspected.
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        ' Assigning through the indexer lets DataRow check the value against the column's DataType
        ' and raise the table's ColumnChanging and ColumnChanged events. It also marks an
        ' unchanged row that is attached to a table as Modified.
        Me(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Raw access to GokeiNaibuID. The getter returns the stored object unconverted, so a null cell
    ''' comes back as DBNull.Value instead of raising. The setter is the only way here to store
    ''' DBNull.Value, which the Integer property below cannot pass.
    ''' </summary>
    Public Property NGokeiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Integer view of the same cell as NGokeiNaibuID. Both properties write one column, so a value
    ''' set through either is what the other reads back.
    ''' </summary>
    Public Property GokeiNaibuID() As Integer
      Get
        Try
          ' NInt decides what a null or non-numeric cell turns into. Only a cast failure thrown
          ' from inside it is converted by the Catch below.
          Return NInt(Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        ' The Integer is boxed and handed to DataRow. If the column's DataType cannot take it,
        ' DataRow throws ArgumentException at this point, not on a later read.
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Untyped form of GokeiCode. Reading it and testing the result with Convert.IsDBNull tells a
    ''' null cell apart from a stored value without going through NInt.
    ''' </summary>
    Public Property NGokeiCode() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' GokeiCode is read as Integer, and GokeiCodeChar further down is a separate String column.
    ''' This code does not link the two, so changing one leaves the other as it was.
    ''' </summary>
    Public Property GokeiCode() As Integer
      Get
        Try
          ' Same conversion path as GokeiNaibuID. NInt gets the raw cell, and its
          ' InvalidCastException is rewrapped.
          Return NInt(Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Raw object for GokeiCodeChar. Use this setter to clear the cell with DBNull.Value.
    ''' </summary>
    Public Property NGokeiCodeChar() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String view of GokeiCodeChar through NStr. The setter stores the string given, and a Nothing
    ''' argument is passed on to DataRow as is.
    ''' </summary>
    Public Property GokeiCodeChar() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Untyped access to GokeiHyojiName, returning DBNull.Value for an empty cell instead of
    ''' converting it.
    ''' </summary>
    Public Property NGokeiHyojiName() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String form of GokeiHyojiName. Like every String property here, it shares the getter pattern
    ''' of KamokuKbn: convert with NStr, rewrap a cast failure.
    ''' </summary>
    Public Property GokeiHyojiName() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for YosoKbn, for code that must read or write DBNull directly.
    ''' </summary>
    Public Property NYosoKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String accessor for YosoKbn. It reads and writes the same cell as NYosoKbn.
    ''' </summary>
    Public Property YosoKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for KariKashiKbn, returning the stored value without conversion.
    ''' </summary>
    Public Property NKariKashiKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String accessor for KariKashiKbn. A cast failure from NStr surfaces as
    ''' StrongTypingException, not InvalidCastException, so callers catching by type need the
    ''' former.
    ''' </summary>
    Public Property KariKashiKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HyoKbn, returning DBNull.Value unchanged for a null cell.
    ''' </summary>
    Public Property NHyoKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String accessor for HyoKbn, converted through NStr on every read. Nothing is cached on the
    ''' row.
    ''' </summary>
    Public Property HyoKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for LevelKbn, holding whatever object the column stores.
    ''' </summary>
    Public Property NLevelKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' LevelKbn is read as Integer through NInt, unlike the other Kbn columns in this part, which
    ''' are read as String.
    ''' </summary>
    Public Property LevelKbn() As Integer
      Get
        Try
          Return NInt(Me(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        ' Storing an Integer into this column follows the same DataRow type check and change
        ' events as every other setter.
        Me(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for SeifuKbn, for reading or clearing the cell without conversion.
    ''' </summary>
    Public Property NSeifuKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String accessor for SeifuKbn through NStr.
    ''' </summary>
    Public Property SeifuKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for ShukeisakiNaibuID, kept apart from GokeiNaibuID in its own column.
    ''' </summary>
    Public Property NShukeisakiNaibuID() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Integer accessor for ShukeisakiNaibuID. Reading it never looks at GokeiNaibuID, and writing
    ''' it never changes that column.
    ''' </summary>
    Public Property ShukeisakiNaibuID() As Integer
      Get
        Try
          Return NInt(Me(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for KiKbn, returning DBNull.Value for a null cell.
    ''' </summary>
    Public Property NKiKbn() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' String accessor for KiKbn, converted through NStr.
    ''' </summary>
    Public Property KiKbn() As String
      Get
        Try
          Return NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Raw access to KishuZandaka. With a Decimal column, setting KishuZandaka to 1500.5D stores a
    ''' boxed 1500.5, and this getter returns that same boxed Decimal as Object.
    ''' </summary>
    Public Property NKishuZandaka() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' From here on, the amount columns are read as Decimal through NDec, so fractional amounts are
    ''' not truncated by an integer conversion in this code.
    ''' </summary>
    Public Property KishuZandaka() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        ' The Decimal is boxed on assignment. DataRow converts or rejects it according to the
        ' column's DataType.
        Me(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HaifuKishuZandaka, a column separate from KishuZandaka.
    ''' </summary>
    Public Property NHaifuKishuZandaka() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HaifuKishuZandaka. No value here is derived from KishuZandaka, and each
    ''' column is read and written on its own.
    ''' </summary>
    Public Property HaifuKishuZandaka() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' The first of the columns suffixed 1. Each has an Object accessor for DBNull handling and a
    ''' Decimal accessor through NDec.
    ''' </summary>
    Public Property NKarikataHasseiGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for KarikataHasseiGaku1.
    ''' </summary>
    Public Property KarikataHasseiGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for KashikataHasseiGaku1.
    ''' </summary>
    Public Property NKashikataHasseiGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for KashikataHasseiGaku1. It is read independently of KarikataHasseiGaku1,
    ''' and no total is computed between them here.
    ''' </summary>
    Public Property KashikataHasseiGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HasseiGaku1, a stored column rather than a value calculated from the
    ''' Karikata and Kashikata amounts.
    ''' </summary>
    Public Property NHasseiGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HasseiGaku1. It returns what the cell holds after NDec, so any relation
    ''' to the other amounts must be kept by the code that fills the row.
    ''' </summary>
    Public Property HasseiGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for Zandaka1.
    ''' </summary>
    Public Property NZandaka1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for Zandaka1. Like HasseiGaku1, it is a plain stored cell: writing
    ''' KishuZandaka or HasseiGaku1 does not update it.
    ''' </summary>
    Public Property Zandaka1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HaifuHasseiGaku1.
    ''' </summary>
    Public Property NHaifuHasseiGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HaifuHasseiGaku1 through NDec.
    ''' </summary>
    Public Property HaifuHasseiGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HaifuRuikeiGaku1, the last column suffixed 1.
    ''' </summary>
    Public Property NHaifuRuikeiGaku1() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HaifuRuikeiGaku1. It is not accumulated by this code, and only the
    ''' value stored in the cell is returned.
    ''' </summary>
    Public Property HaifuRuikeiGaku1() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = Value
      End Set
    End Property


    ''' <summary>
    ''' The columns suffixed 2 repeat the set suffixed 1, column for column, each in its own
    ''' DataTable column.
    ''' </summary>
    Public Property NKarikataHasseiGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for KarikataHasseiGaku2. Writing it leaves KarikataHasseiGaku1 untouched.
    ''' </summary>
    Public Property KarikataHasseiGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for KashikataHasseiGaku2.
    ''' </summary>
    Public Property NKashikataHasseiGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for KashikataHasseiGaku2 through NDec.
    ''' </summary>
    Public Property KashikataHasseiGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HasseiGaku2.
    ''' </summary>
    Public Property NHasseiGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HasseiGaku2, read directly from its own cell.
    ''' </summary>
    Public Property HasseiGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for Zandaka2.
    ''' </summary>
    Public Property NZandaka2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for Zandaka2, independent of Zandaka1.
    ''' </summary>
    Public Property Zandaka2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HaifuHasseiGaku2.
    ''' </summary>
    Public Property NHaifuHasseiGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HaifuHasseiGaku2 through NDec.
    ''' </summary>
    Public Property HaifuHasseiGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' Object accessor for HaifuRuikeiGaku2.
    ''' </summary>
    Public Property NHaifuRuikeiGaku2() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for HaifuRuikeiGaku2, the last column of the set suffixed 2.
    ''' </summary>
    Public Property HaifuRuikeiGaku2() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = Value
      End Set
    End Property


    ''' <summary>
    ''' Object accessor for KarikataHasseiGaku3, the only column suffixed 3 declared in this part.
    ''' </summary>
    Public Property NKarikataHasseiGaku3() As Object
      Get
        Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName)
      End Get
      Set(ByVal Value As Object)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = Value
      End Set
    End Property
    ''' <summary>
    ''' Decimal accessor for KarikataHasseiGaku3. It follows the same NDec read,
    ''' StrongTypingException wrapping and DataRow assignment as every other Decimal property above.
    ''' </summary>
    Public Property KarikataHasseiGaku3() As Decimal
      Get
        Try
          Return NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName))
        Catch e As InvalidCastException
          Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
        End Try
      End Get
      Set(ByVal Value As Decimal)
        Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = Value
      End Set
    End Property

  End Class

End Class
