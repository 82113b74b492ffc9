' Strongly typed accessors for the columns of C_ZaiProjectYosoZandakaRow, with every column
' exposed through a pair of properties. The N-prefixed Object property reads and writes the raw
' cell through the DataRow name indexer, so DBNull passes through it untouched. The like-named
' typed property hands that raw cell to NullReplace.NStr, NInt or NDec and returns the helper's
' result as String, Integer or Decimal. Every accessor reaches its cell through the row's
' tableC_ZaiProjectYosoZandaka column objects, so the table must be set up before any property is
' used. All typed getters except Tsukisu wrap an InvalidCastException in a StrongTypingException
' and keep the original as the inner exception.
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiProjectYosoZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Raw accessor for the ParentBumonCode cell. The getter returns the stored object as is,
        ''' so a caller can compare it with DBNull.Value before trusting the String property. The
        ''' setter is the route for writing DBNull back into the cell.
        ''' </summary>
        Public Property NParentBumonCode() As Object
            Get
                ' The cell is looked up by the column's ColumnName string, taken from the table's
                ' column object. A rename in the table definition therefore carries through to
                ' this lookup without an edit here.
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same cell as NParentBumonCode. Both properties read and write one
        ''' storage slot, so a value written through either one is seen by the other.
        ''' </summary>
        Public Property ParentBumonCode() As String
            Get
                ' The getter passes out whatever NullReplace.NStr returns for the raw cell. Only
                ' an InvalidCastException raised inside that call is converted here; any other
                ' exception type reaches the caller unchanged.
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The InvalidCastException is passed as the inner exception, so a caller that
                    ' catches StrongTypingException can still inspect the conversion failure
                    ' underneath.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter has no Try block. If the DataRow rejects the value, the caller gets
                ' the DataRow's own exception rather than a StrongTypingException.
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to ParentBumonName. The getter performs no conversion, so DBNull.Value
        ''' and values of any other type come back exactly as the row holds them.
        ''' </summary>
        Public Property NParentBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The String form of ParentBumonName goes through the same NullReplace.NStr path as
        ''' ParentBumonCode. Both properties therefore treat an empty or DBNull cell the same way.
        ''' </summary>
        Public Property ParentBumonName() As String
            Get
                Try
                    ' The value handed to NStr is the untyped cell, which is the same object that
                    ' NParentBumonName would return at this moment.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the String straight into the shared cell. Reading NParentBumonName
                ' afterwards returns this same String value, boxed as an Object.
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ParentBumonSortKbn. Writing DBNull into this column is possible only
        ''' through this Object property.
        ''' </summary>
        Public Property NParentBumonSortKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' ParentBumonSortKbn is typed as String, so any ordering done on this property compares
        ''' text. For example, "10" sorts before "9" under both ordinal and culture-aware string
        ''' comparison.
        ''' </summary>
        Public Property ParentBumonSortKbn() As String
            Get
                Try
                    ' The conversion goes through NStr like the other String columns, so the
                    ' getter never returns a numeric type even when the cell holds digits.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for Tsukisu. It is the only way to see whether the cell actually holds
        ''' DBNull, because the Integer property returns NInt's conversion instead.
        ''' </summary>
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.TsukisuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other typed getters, this one has no Try block. If NullReplace.NInt throws an
        ''' InvalidCastException, the caller receives that exception itself and not a
        ''' StrongTypingException.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                ' For example, after Tsukisu = 12 the cell holds a boxed Integer 12. NTsukisu then
                ' returns that boxed value, and this getter returns NInt's conversion of it.
                Return NullReplace.NInt(Me(Me.tableC_ZaiProjectYosoZandaka.TsukisuColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed on assignment. A write through NTsukisu with another
                ' numeric type goes to the same cell and is read back through NInt in the same
                ' way.
                Me(Me.tableC_ZaiProjectYosoZandaka.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KanseiTsukisu. Code that must tell an unset cell apart from a stored
        ''' number should read this property rather than the Integer one.
        ''' </summary>
        Public Property NKanseiTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of KanseiTsukisu. It converts through NInt like Tsukisu but, unlike
        ''' Tsukisu, wraps an InvalidCastException in a StrongTypingException.
        ''' </summary>
        Public Property KanseiTsukisu() As Integer
            Get
                Try
                    ' Whatever NInt yields for the raw cell, DBNull included, is what this getter
                    ' returns. No extra check on the cell happens here.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KanseiKbn. The value passes through without any check against a set of
        ''' allowed codes.
        ''' </summary>
        Public Property NKanseiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KanseiKbn is read as an Integer via NInt. Nothing in this accessor limits the stored
        ''' number to particular values, so any Integer written here is kept.
        ''' </summary>
        Public Property KanseiKbn() As Integer
            Get
                Try
                    ' Only an InvalidCastException from NInt is converted. An exception of another
                    ' type, such as one from a missing column, propagates unchanged.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for MiseiKojiUkeireKinZengetsuZandaka. It returns the boxed value or DBNull
        ''' exactly as stored in the row.
        ''' </summary>
        Public Property NMiseiKojiUkeireKinZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the same cell. Each Decimal column in this row follows this pattern:
        ''' NDec inside a Try block that wraps an InvalidCastException in a StrongTypingException.
        ''' </summary>
        Public Property MiseiKojiUkeireKinZengetsuZandaka() As Decimal
            Get
                Try
                    ' The getter hands the raw cell to NullReplace.NDec and returns the result
                    ' unchanged. No rounding or scaling is applied in this property.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored as passed. Nothing here recomputes
                ' MiseiKojiUkeireKinZandaka from this cell and MiseiKojiUkeireKinHasseiGaku, so a
                ' caller that changes one figure must set the related ones itself.
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for MiseiKojiUkeireKinHasseiGaku. It can store DBNull, which the Decimal
        ''' property never does.
        ''' </summary>
        Public Property NMiseiKojiUkeireKinHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of MiseiKojiUkeireKinHasseiGaku. It reads and writes the same slot as
        ''' NMiseiKojiUkeireKinHasseiGaku.
        ''' </summary>
        Public Property MiseiKojiUkeireKinHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for MiseiKojiUkeireKinZandaka. Reading it is the only way to distinguish a
        ''' DBNull cell from the result that NDec produces for it.
        ''' </summary>
        Public Property NMiseiKojiUkeireKinZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored MiseiKojiUkeireKinZandaka through NDec. No sum of other
        ''' cells in this row is computed here.
        ''' </summary>
        Public Property MiseiKojiUkeireKinZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiZengetsuZandaka. It opens the ZengetsuZandaka, HasseiGaku and
        ''' Zandaka group for Zairyohi, which uses the same pattern as the MiseiKojiUkeireKin group
        ''' above.
        ''' </summary>
        Public Property NZairyohiZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZairyohiZengetsuZandaka, converted through NDec with
        ''' StrongTypingException wrapping.
        ''' </summary>
        Public Property ZairyohiZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' For example, assigning 1500.25D stores a boxed Decimal 1500.25, and
                ' NZairyohiZengetsuZandaka then returns that boxed value.
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiHasseiGaku. The value is written independently of the
        ''' ZengetsuZandaka and Zandaka cells in this group.
        ''' </summary>
        Public Property NZairyohiHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZairyohiHasseiGaku. Writing it does not change ZairyohiZandaka.
        ''' </summary>
        Public Property ZairyohiHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiZandaka. It returns DBNull when the cell is unset.
        ''' </summary>
        Public Property NZairyohiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored ZairyohiZandaka rather than deriving it. Any relation to
        ''' ZairyohiZengetsuZandaka and ZairyohiHasseiGaku depends on whatever code filled the row.
        ''' </summary>
        Public Property ZairyohiZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiHaifuZengetsuZandaka. It starts the Haifu trio for Zairyohi,
        ''' whose cells are kept apart from the plain Zairyohi cells above.
        ''' </summary>
        Public Property NZairyohiHaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZairyohiHaifuZengetsuZandaka. A write here and a write to
        ''' ZairyohiZengetsuZandaka go to two different columns.
        ''' </summary>
        Public Property ZairyohiHaifuZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiHaifuHasseiGaku, with DBNull passed through unchanged.
        ''' </summary>
        Public Property NZairyohiHaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZairyohiHaifuHasseiGaku, converted through NDec. An InvalidCastException
        ''' from NDec is wrapped.
        ''' </summary>
        Public Property ZairyohiHaifuHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiHaifuZandaka.
        ''' </summary>
        Public Property NZairyohiHaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored ZairyohiHaifuZandaka through NDec. The value is not computed from the
        ''' other Haifu cells.
        ''' </summary>
        Public Property ZairyohiHaifuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZairyohiJikkoYosangaku. This single column stands outside the
        ''' ZengetsuZandaka, HasseiGaku and Zandaka trios for Zairyohi.
        ''' </summary>
        Public Property NZairyohiJikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of ZairyohiJikkoYosangaku. The property is not compared with or limited by
        ''' any of the Zairyohi balance cells.
        ''' </summary>
        Public Property ZairyohiJikkoYosangaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiZengetsuZandaka. It opens the Romuhi group, which repeats the
        ''' Zairyohi layout of a trio, a Haifu trio and a JikkoYosangaku column.
        ''' </summary>
        Public Property NRomuhiZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of RomuhiZengetsuZandaka, using the same NDec and StrongTypingException
        ''' pattern.
        ''' </summary>
        Public Property RomuhiZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiHasseiGaku.
        ''' </summary>
        Public Property NRomuhiHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of RomuhiHasseiGaku. Setting it leaves RomuhiZandaka as it was.
        ''' </summary>
        Public Property RomuhiHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiZandaka, which returns DBNull when the cell is unset.
        ''' </summary>
        Public Property NRomuhiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored RomuhiZandaka through NDec, with no derivation from the neighbouring
        ''' Romuhi cells.
        ''' </summary>
        Public Property RomuhiZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiHaifuZengetsuZandaka, a column separate from
        ''' RomuhiZengetsuZandaka.
        ''' </summary>
        Public Property NRomuhiHaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of RomuhiHaifuZengetsuZandaka.
        ''' </summary>
        Public Property RomuhiHaifuZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiHaifuHasseiGaku.
        ''' </summary>
        Public Property NRomuhiHaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of RomuhiHaifuHasseiGaku. An InvalidCastException from NDec becomes a
        ''' StrongTypingException.
        ''' </summary>
        Public Property RomuhiHaifuHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiHaifuZandaka.
        ''' </summary>
        Public Property NRomuhiHaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored RomuhiHaifuZandaka through NDec. The value is not summed from other
        ''' cells.
        ''' </summary>
        Public Property RomuhiHaifuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for RomuhiJikkoYosangaku, the Romuhi counterpart of ZairyohiJikkoYosangaku.
        ''' </summary>
        Public Property NRomuhiJikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of RomuhiJikkoYosangaku, read and written independently of the Romuhi
        ''' balances.
        ''' </summary>
        Public Property RomuhiJikkoYosangaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for GaichuhiZengetsuZandaka. It starts the Gaichuhi group, which has the
        ''' same ZengetsuZandaka, HasseiGaku and Zandaka pattern.
        ''' </summary>
        Public Property NGaichuhiZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of GaichuhiZengetsuZandaka through NDec.
        ''' </summary>
        Public Property GaichuhiZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for GaichuhiHasseiGaku.
        ''' </summary>
        Public Property NGaichuhiHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of GaichuhiHasseiGaku. Writing it does not touch GaichuhiZandaka.
        ''' </summary>
        Public Property GaichuhiHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' GaichuhiZandaka is reached here only through this Object accessor. Callers therefore
        ''' receive the raw cell, DBNull included, and must convert it themselves.
        ''' </summary>
        Public Property NGaichuhiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
