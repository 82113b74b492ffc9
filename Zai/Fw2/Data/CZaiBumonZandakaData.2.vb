' Builds the schema of one typed DataTable nested inside a typed DataSet. InitClass creates 167
' columns in a fixed order: 11 identifying and descriptive columns (Int32 and String), then 13
' numbered sets of six Decimal amount columns whose names end in KessanNashi, then 13 matching
' sets without that suffix. Each DataColumn is kept in a column field as it is created, so other
' members of the table can reach a column directly instead of looking it up by name. The pair
' BumonNaibuID and KamokuNaibuID then becomes the primary key, and both are made non-nullable. The
' column fields hold nothing until InitClass has run, and the key constraint can only be built
' after both of its columns exist.
Partial Public Class CZaiBumonZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonZandakaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region " カラム設定 "
        ''' <summary>
        ''' Creates every column and then the key. The order of the Columns.Add calls sets each
        ''' column's ordinal, so reordering, inserting or removing a line shifts the index of every
        ''' later column and breaks any code that reads columns by position. For example, the first
        ''' suffixed set starts at 11, the first unsuffixed set at 89, and the last column is at
        ''' 166. None of the columns is given a DefaultValue, so a new row holds DBNull in every
        ''' column until a value is assigned.
        ''' </summary>
        Private Sub InitClass()

            ' In each constructor call, the arguments are the column name, the stored .NET type, a
            ' Nothing expression and MappingType.Element. Because the expression is Nothing, every
            ' column stores plain values rather than computing them, and MappingType.Element makes
            ' WriteXml write each value as a child element of the row. BumonNaibuID takes ordinal
            ' 0 and is the first of the two key columns.
            Me.columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, MappingType.Element)
            ' Adding through MyBase.Columns places the column on this table. A second column with
            ' the same name would make Add throw DuplicateNameException, so every name in this
            ' method must stay distinct.
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            ' KamokuNaibuID takes ordinal 1 and is the second key column. The constraint after the
            ' last group pairs it with BumonNaibuID, so only the combination of the two must be
            ' unique, not each ID alone.
            Me.columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            ' BumonCode is a String at ordinal 2. It is not part of the key, so two rows may share
            ' a BumonCode as long as their BumonNaibuID and KamokuNaibuID pairs differ.
            Me.columnBumonCode = New DataColumn("BumonCode", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            ' KamokuCode is stored as Int32 at ordinal 3, while KamokuCodeChar at ordinal 4 holds
            ' a String. The table does not keep the two in step, so whoever fills a row must set
            ' both when both are used.
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            ' KamokuCodeChar is the String column at ordinal 4. Because String columns compare
            ' text, values such as "01" and "1" are different here even though they could not be
            ' told apart in the Int32 KamokuCode column.
            Me.columnKamokuCodeChar = New DataColumn("KamokuCodeChar", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            ' KamokuHyojiName is a String at ordinal 5 with no length limit and no null check, so
            ' an empty string and DBNull are both accepted.
            Me.columnKamokuHyojiName = New DataColumn("KamokuHyojiName", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuHyojiName)
            ' KariKashiKbn is at ordinal 6 and, like the other Kbn columns except LevelKbn, is
            ' typed String. The table places no limit on its allowed values, so any text is
            ' accepted.
            Me.columnKariKashiKbn = New DataColumn("KariKashiKbn", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            ' HyoKbn is a String at ordinal 7. Like KariKashiKbn, it has no constraint on content,
            ' so any check of its values has to be made by the code that fills the row.
            Me.columnHyoKbn = New DataColumn("HyoKbn", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            ' LevelKbn is the only Kbn column typed Int32, at ordinal 8. Assigning a value that
            ' cannot be converted to Int32 makes the row setter throw rather than store it.
            Me.columnLevelKbn = New DataColumn("LevelKbn", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLevelKbn)
            ' SeifuKbn is a String at ordinal 9 and, like the other descriptive columns, is not
            ' covered by any constraint.
            Me.columnSeifuKbn = New DataColumn("SeifuKbn", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSeifuKbn)
            ' ShukeisakiNaibuID is an Int32 at ordinal 10, the last of the 11 leading columns. No
            ' DataRelation or foreign key constraint is created in this method, so nothing checks
            ' that its value matches a BumonNaibuID or KamokuNaibuID in another row.
            Me.columnShukeisakiNaibuID = New DataColumn("ShukeisakiNaibuID", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeisakiNaibuID)

            ' 1期決算なし
            ' 1期決算なしカラム
            Me.columnKarikataHasseiGaku1KessanNashi = New DataColumn("KarikataHasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Each numbered set has the same six columns, in this order: KarikataHasseiGaku,
            ' KashikataHasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku and HaifuRuikeiGaku, at
            ' offsets 0 to 5. For the n-th suffixed set, the first ordinal is 11 + 6 × (n − 1), so
            ' set 1 occupies 11 to 16. Decimal is used for every amount, so sums of these columns
            ' avoid binary floating-point rounding.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1KessanNashi)
            Me.columnKashikataHasseiGaku1KessanNashi = New DataColumn("KashikataHasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1KessanNashi)
            ' HasseiGaku1KessanNashi is stored independently of the two columns before it. With a
            ' Nothing expression, the table does not work it out from
            ' KarikataHasseiGaku1KessanNashi and KashikataHasseiGaku1KessanNashi, so any relation
            ' between the three must be maintained by the code that fills the row.
            Me.columnHasseiGaku1KessanNashi = New DataColumn("HasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku1KessanNashi)
            ' Zandaka1KessanNashi sits at ordinal 14, which is 11 + 3. Like every amount column,
            ' it starts as DBNull rather than zero, so code that adds amounts must handle DBNull
            ' explicitly.
            Me.columnZandaka1KessanNashi = New DataColumn("Zandaka1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka1KessanNashi)
            ' HaifuHasseiGaku1KessanNashi takes ordinal 15. It is kept separate from
            ' HasseiGaku1KessanNashi, and nothing in the table links the two values.
            Me.columnHaifuHasseiGaku1KessanNashi = New DataColumn("HaifuHasseiGaku1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku1KessanNashi)
            ' HaifuRuikeiGaku1KessanNashi closes set 1 at ordinal 16. The next set repeats the
            ' same six-column pattern, changing only the number in each name.
            Me.columnHaifuRuikeiGaku1KessanNashi = New DataColumn("HaifuRuikeiGaku1KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku1KessanNashi)

            ' 2期決算なし
            ' 2期決算なしカラム
            Me.columnKarikataHasseiGaku2KessanNashi = New DataColumn("KarikataHasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 2 without closing occupies ordinals 17 to 22, which is 11 + 6 × 1 onward. Its
            ' names differ from set 1 only in the digit, so a copy-and-edit that leaves a stray
            ' "1" would raise DuplicateNameException.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2KessanNashi)
            Me.columnKashikataHasseiGaku2KessanNashi = New DataColumn("KashikataHasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2KessanNashi)
            Me.columnHasseiGaku2KessanNashi = New DataColumn("HasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku2KessanNashi)
            Me.columnZandaka2KessanNashi = New DataColumn("Zandaka2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka2KessanNashi)
            Me.columnHaifuHasseiGaku2KessanNashi = New DataColumn("HaifuHasseiGaku2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku2KessanNashi)
            Me.columnHaifuRuikeiGaku2KessanNashi = New DataColumn("HaifuRuikeiGaku2KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku2KessanNashi)

            ' 3期決算なし
            ' 3期決算なしカラム
            Me.columnKarikataHasseiGaku3KessanNashi = New DataColumn("KarikataHasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 3 occupies ordinals 23 to 28. KarikataHasseiGaku3KessanNashi is at 23, and
            ' Zandaka3KessanNashi at 23 + 3 = 26.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3KessanNashi)
            Me.columnKashikataHasseiGaku3KessanNashi = New DataColumn("KashikataHasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3KessanNashi)
            Me.columnHasseiGaku3KessanNashi = New DataColumn("HasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku3KessanNashi)
            Me.columnZandaka3KessanNashi = New DataColumn("Zandaka3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka3KessanNashi)
            Me.columnHaifuHasseiGaku3KessanNashi = New DataColumn("HaifuHasseiGaku3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku3KessanNashi)
            Me.columnHaifuRuikeiGaku3KessanNashi = New DataColumn("HaifuRuikeiGaku3KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku3KessanNashi)

            ' 4期決算なし
            ' 4期決算なしカラム
            Me.columnKarikataHasseiGaku4KessanNashi = New DataColumn("KarikataHasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 4 occupies ordinals 29 to 34. Every set keeps the same internal order, so the
            ' same offset always selects the same kind of amount in every set.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4KessanNashi)
            Me.columnKashikataHasseiGaku4KessanNashi = New DataColumn("KashikataHasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4KessanNashi)
            Me.columnHasseiGaku4KessanNashi = New DataColumn("HasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku4KessanNashi)
            Me.columnZandaka4KessanNashi = New DataColumn("Zandaka4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka4KessanNashi)
            Me.columnHaifuHasseiGaku4KessanNashi = New DataColumn("HaifuHasseiGaku4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku4KessanNashi)
            Me.columnHaifuRuikeiGaku4KessanNashi = New DataColumn("HaifuRuikeiGaku4KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku4KessanNashi)

            ' 5期決算なし
            ' 5期決算なしカラム
            Me.columnKarikataHasseiGaku5KessanNashi = New DataColumn("KarikataHasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 5 occupies ordinals 35 to 40, following the 11 + 6 × (n − 1) rule with n = 5.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5KessanNashi)
            Me.columnKashikataHasseiGaku5KessanNashi = New DataColumn("KashikataHasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5KessanNashi)
            Me.columnHasseiGaku5KessanNashi = New DataColumn("HasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku5KessanNashi)
            Me.columnZandaka5KessanNashi = New DataColumn("Zandaka5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka5KessanNashi)
            Me.columnHaifuHasseiGaku5KessanNashi = New DataColumn("HaifuHasseiGaku5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku5KessanNashi)
            Me.columnHaifuRuikeiGaku5KessanNashi = New DataColumn("HaifuRuikeiGaku5KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku5KessanNashi)

            ' 6期決算なし
            ' 6期決算なしカラム
            Me.columnKarikataHasseiGaku6KessanNashi = New DataColumn("KarikataHasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 6 occupies ordinals 41 to 46, and HaifuRuikeiGaku6KessanNashi is the last of
            ' these at 46.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6KessanNashi)
            Me.columnKashikataHasseiGaku6KessanNashi = New DataColumn("KashikataHasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6KessanNashi)
            Me.columnHasseiGaku6KessanNashi = New DataColumn("HasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku6KessanNashi)
            Me.columnZandaka6KessanNashi = New DataColumn("Zandaka6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka6KessanNashi)
            Me.columnHaifuHasseiGaku6KessanNashi = New DataColumn("HaifuHasseiGaku6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku6KessanNashi)
            Me.columnHaifuRuikeiGaku6KessanNashi = New DataColumn("HaifuRuikeiGaku6KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku6KessanNashi)

            ' 7期決算なし
            ' 7期決算なしカラム
            Me.columnKarikataHasseiGaku7KessanNashi = New DataColumn("KarikataHasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 7 occupies ordinals 47 to 52. Zandaka7KessanNashi is at 47 + 3 = 50.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7KessanNashi)
            Me.columnKashikataHasseiGaku7KessanNashi = New DataColumn("KashikataHasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7KessanNashi)
            Me.columnHasseiGaku7KessanNashi = New DataColumn("HasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku7KessanNashi)
            Me.columnZandaka7KessanNashi = New DataColumn("Zandaka7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka7KessanNashi)
            Me.columnHaifuHasseiGaku7KessanNashi = New DataColumn("HaifuHasseiGaku7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku7KessanNashi)
            Me.columnHaifuRuikeiGaku7KessanNashi = New DataColumn("HaifuRuikeiGaku7KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku7KessanNashi)

            ' 8期決算なし
            ' 8期決算なしカラム
            Me.columnKarikataHasseiGaku8KessanNashi = New DataColumn("KarikataHasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 8 occupies ordinals 53 to 58.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8KessanNashi)
            Me.columnKashikataHasseiGaku8KessanNashi = New DataColumn("KashikataHasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8KessanNashi)
            Me.columnHasseiGaku8KessanNashi = New DataColumn("HasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku8KessanNashi)
            Me.columnZandaka8KessanNashi = New DataColumn("Zandaka8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka8KessanNashi)
            Me.columnHaifuHasseiGaku8KessanNashi = New DataColumn("HaifuHasseiGaku8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku8KessanNashi)
            Me.columnHaifuRuikeiGaku8KessanNashi = New DataColumn("HaifuRuikeiGaku8KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku8KessanNashi)

            ' 9期決算なし
            ' 9期決算なしカラム
            Me.columnKarikataHasseiGaku9KessanNashi = New DataColumn("KarikataHasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 9 occupies ordinals 59 to 64.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9KessanNashi)
            Me.columnKashikataHasseiGaku9KessanNashi = New DataColumn("KashikataHasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9KessanNashi)
            Me.columnHasseiGaku9KessanNashi = New DataColumn("HasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku9KessanNashi)
            Me.columnZandaka9KessanNashi = New DataColumn("Zandaka9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka9KessanNashi)
            Me.columnHaifuHasseiGaku9KessanNashi = New DataColumn("HaifuHasseiGaku9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku9KessanNashi)
            Me.columnHaifuRuikeiGaku9KessanNashi = New DataColumn("HaifuRuikeiGaku9KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku9KessanNashi)

            ' 10期決算なし
            ' 10期決算なしカラム
            Me.columnKarikataHasseiGaku10KessanNashi = New DataColumn("KarikataHasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 10 occupies ordinals 65 to 70. From here the names carry a two-digit number, as
            ' in KarikataHasseiGaku10KessanNashi.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10KessanNashi)
            Me.columnKashikataHasseiGaku10KessanNashi = New DataColumn("KashikataHasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10KessanNashi)
            Me.columnHasseiGaku10KessanNashi = New DataColumn("HasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku10KessanNashi)
            Me.columnZandaka10KessanNashi = New DataColumn("Zandaka10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka10KessanNashi)
            Me.columnHaifuHasseiGaku10KessanNashi = New DataColumn("HaifuHasseiGaku10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku10KessanNashi)
            Me.columnHaifuRuikeiGaku10KessanNashi = New DataColumn("HaifuRuikeiGaku10KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku10KessanNashi)

            ' 11期決算なし
            ' 11期決算なしカラム
            Me.columnKarikataHasseiGaku11KessanNashi = New DataColumn("KarikataHasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 11 occupies ordinals 71 to 76.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11KessanNashi)
            Me.columnKashikataHasseiGaku11KessanNashi = New DataColumn("KashikataHasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11KessanNashi)
            Me.columnHasseiGaku11KessanNashi = New DataColumn("HasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku11KessanNashi)
            Me.columnZandaka11KessanNashi = New DataColumn("Zandaka11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka11KessanNashi)
            Me.columnHaifuHasseiGaku11KessanNashi = New DataColumn("HaifuHasseiGaku11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku11KessanNashi)
            Me.columnHaifuRuikeiGaku11KessanNashi = New DataColumn("HaifuRuikeiGaku11KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku11KessanNashi)

            ' 12期決算なし
            ' 12期決算なしカラム
            Me.columnKarikataHasseiGaku12KessanNashi = New DataColumn("KarikataHasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 12 occupies ordinals 77 to 82.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12KessanNashi)
            Me.columnKashikataHasseiGaku12KessanNashi = New DataColumn("KashikataHasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12KessanNashi)
            Me.columnHasseiGaku12KessanNashi = New DataColumn("HasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku12KessanNashi)
            Me.columnZandaka12KessanNashi = New DataColumn("Zandaka12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka12KessanNashi)
            Me.columnHaifuHasseiGaku12KessanNashi = New DataColumn("HaifuHasseiGaku12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku12KessanNashi)
            Me.columnHaifuRuikeiGaku12KessanNashi = New DataColumn("HaifuRuikeiGaku12KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku12KessanNashi)

            ' 13期決算なし
            ' 13期決算なしカラム
            Me.columnKarikataHasseiGaku13KessanNashi = New DataColumn("KarikataHasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Set 13 is the last suffixed set and occupies ordinals 83 to 88. Adding a fourteenth
            ' set here would shift every unsuffixed column after it by six.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13KessanNashi)
            Me.columnKashikataHasseiGaku13KessanNashi = New DataColumn("KashikataHasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13KessanNashi)
            Me.columnHasseiGaku13KessanNashi = New DataColumn("HasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku13KessanNashi)
            Me.columnZandaka13KessanNashi = New DataColumn("Zandaka13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka13KessanNashi)
            Me.columnHaifuHasseiGaku13KessanNashi = New DataColumn("HaifuHasseiGaku13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku13KessanNashi)
            Me.columnHaifuRuikeiGaku13KessanNashi = New DataColumn("HaifuRuikeiGaku13KessanNashi", GetType(System.Decimal), Nothing, MappingType.Element)
            ' HaifuRuikeiGaku13KessanNashi, at ordinal 88, is the last suffixed column. The
            ' unsuffixed sets start at 89.
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku13KessanNashi)

            ' 1期
            ' 1期決算ありカラム
            Me.columnKarikataHasseiGaku1 = New DataColumn("KarikataHasseiGaku1", GetType(System.Decimal), Nothing, MappingType.Element)
            ' The unsuffixed sets repeat the same six-column pattern. For the n-th set, the first
            ' ordinal is 89 + 6 × (n − 1), so set 1 occupies 89 to 94. The only difference from
            ' the suffixed names is the missing KessanNashi, which is what keeps names such as
            ' Zandaka1 and Zandaka1KessanNashi distinct.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New DataColumn("KashikataHasseiGaku1", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1)
            ' HasseiGaku1 is at ordinal 91, and like its suffixed counterpart it is a stored
            ' value, not an expression over KarikataHasseiGaku1 and KashikataHasseiGaku1.
            Me.columnHasseiGaku1 = New DataColumn("HasseiGaku1", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku1)
            ' Zandaka1 is at ordinal 92. Its suffixed counterpart, Zandaka1KessanNashi, is at 14,
            ' exactly 78 positions earlier: 13 sets × 6 columns.
            Me.columnZandaka1 = New DataColumn("Zandaka1", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka1)
            ' HaifuHasseiGaku1 is at ordinal 93.
            Me.columnHaifuHasseiGaku1 = New DataColumn("HaifuHasseiGaku1", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku1)
            ' HaifuRuikeiGaku1 closes unsuffixed set 1 at ordinal 94.
            Me.columnHaifuRuikeiGaku1 = New DataColumn("HaifuRuikeiGaku1", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku1)

            ' 2期
            ' 2期決算ありカラム
            Me.columnKarikataHasseiGaku2 = New DataColumn("KarikataHasseiGaku2", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 2 occupies ordinals 95 to 100.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New DataColumn("KashikataHasseiGaku2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnHasseiGaku2 = New DataColumn("HasseiGaku2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku2)
            Me.columnZandaka2 = New DataColumn("Zandaka2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka2)
            Me.columnHaifuHasseiGaku2 = New DataColumn("HaifuHasseiGaku2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku2)
            Me.columnHaifuRuikeiGaku2 = New DataColumn("HaifuRuikeiGaku2", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku2)

            ' 3期
            ' 3期決算ありカラム
            Me.columnKarikataHasseiGaku3 = New DataColumn("KarikataHasseiGaku3", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 3 occupies ordinals 101 to 106.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New DataColumn("KashikataHasseiGaku3", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnHasseiGaku3 = New DataColumn("HasseiGaku3", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku3)
            Me.columnZandaka3 = New DataColumn("Zandaka3", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka3)
            Me.columnHaifuHasseiGaku3 = New DataColumn("HaifuHasseiGaku3", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku3)
            Me.columnHaifuRuikeiGaku3 = New DataColumn("HaifuRuikeiGaku3", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku3)

            ' 4期
            ' 4期決算ありカラム
            Me.columnKarikataHasseiGaku4 = New DataColumn("KarikataHasseiGaku4", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 4 occupies ordinals 107 to 112.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New DataColumn("KashikataHasseiGaku4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnHasseiGaku4 = New DataColumn("HasseiGaku4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku4)
            Me.columnZandaka4 = New DataColumn("Zandaka4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka4)
            Me.columnHaifuHasseiGaku4 = New DataColumn("HaifuHasseiGaku4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku4)
            Me.columnHaifuRuikeiGaku4 = New DataColumn("HaifuRuikeiGaku4", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku4)

            ' 5期
            ' 5期決算ありカラム
            Me.columnKarikataHasseiGaku5 = New DataColumn("KarikataHasseiGaku5", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 5 occupies ordinals 113 to 118.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New DataColumn("KashikataHasseiGaku5", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5)
            Me.columnHasseiGaku5 = New DataColumn("HasseiGaku5", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku5)
            Me.columnZandaka5 = New DataColumn("Zandaka5", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka5)
            Me.columnHaifuHasseiGaku5 = New DataColumn("HaifuHasseiGaku5", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku5)
            Me.columnHaifuRuikeiGaku5 = New DataColumn("HaifuRuikeiGaku5", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku5)

            ' 6期
            ' 6期決算ありカラム
            Me.columnKarikataHasseiGaku6 = New DataColumn("KarikataHasseiGaku6", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 6 occupies ordinals 119 to 124.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New DataColumn("KashikataHasseiGaku6", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnHasseiGaku6 = New DataColumn("HasseiGaku6", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku6)
            Me.columnZandaka6 = New DataColumn("Zandaka6", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka6)
            Me.columnHaifuHasseiGaku6 = New DataColumn("HaifuHasseiGaku6", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku6)
            Me.columnHaifuRuikeiGaku6 = New DataColumn("HaifuRuikeiGaku6", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku6)

            ' 7期
            ' 7期決算ありカラム
            Me.columnKarikataHasseiGaku7 = New DataColumn("KarikataHasseiGaku7", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 7 occupies ordinals 125 to 130.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New DataColumn("KashikataHasseiGaku7", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnHasseiGaku7 = New DataColumn("HasseiGaku7", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku7)
            Me.columnZandaka7 = New DataColumn("Zandaka7", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka7)
            Me.columnHaifuHasseiGaku7 = New DataColumn("HaifuHasseiGaku7", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku7)
            Me.columnHaifuRuikeiGaku7 = New DataColumn("HaifuRuikeiGaku7", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku7)

            ' 8期
            ' 8期決算ありカラム
            Me.columnKarikataHasseiGaku8 = New DataColumn("KarikataHasseiGaku8", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 8 occupies ordinals 131 to 136.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New DataColumn("KashikataHasseiGaku8", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnHasseiGaku8 = New DataColumn("HasseiGaku8", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku8)
            Me.columnZandaka8 = New DataColumn("Zandaka8", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka8)
            Me.columnHaifuHasseiGaku8 = New DataColumn("HaifuHasseiGaku8", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku8)
            Me.columnHaifuRuikeiGaku8 = New DataColumn("HaifuRuikeiGaku8", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku8)

            ' 9期
            ' 9期決算ありカラム
            Me.columnKarikataHasseiGaku9 = New DataColumn("KarikataHasseiGaku9", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 9 occupies ordinals 137 to 142.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New DataColumn("KashikataHasseiGaku9", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9)
            Me.columnHasseiGaku9 = New DataColumn("HasseiGaku9", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku9)
            Me.columnZandaka9 = New DataColumn("Zandaka9", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka9)
            Me.columnHaifuHasseiGaku9 = New DataColumn("HaifuHasseiGaku9", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku9)
            Me.columnHaifuRuikeiGaku9 = New DataColumn("HaifuRuikeiGaku9", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku9)

            ' 10期
            ' 10期決算ありカラム
            Me.columnKarikataHasseiGaku10 = New DataColumn("KarikataHasseiGaku10", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 10 occupies ordinals 143 to 148.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New DataColumn("KashikataHasseiGaku10", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnHasseiGaku10 = New DataColumn("HasseiGaku10", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku10)
            Me.columnZandaka10 = New DataColumn("Zandaka10", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka10)
            Me.columnHaifuHasseiGaku10 = New DataColumn("HaifuHasseiGaku10", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku10)
            Me.columnHaifuRuikeiGaku10 = New DataColumn("HaifuRuikeiGaku10", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku10)

            ' 11期
            ' 11期決算ありカラム
            Me.columnKarikataHasseiGaku11 = New DataColumn("KarikataHasseiGaku11", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 11 occupies ordinals 149 to 154.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New DataColumn("KashikataHasseiGaku11", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnHasseiGaku11 = New DataColumn("HasseiGaku11", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku11)
            Me.columnZandaka11 = New DataColumn("Zandaka11", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka11)
            Me.columnHaifuHasseiGaku11 = New DataColumn("HaifuHasseiGaku11", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku11)
            Me.columnHaifuRuikeiGaku11 = New DataColumn("HaifuRuikeiGaku11", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku11)

            ' 12期
            ' 12期決算ありカラム
            Me.columnKarikataHasseiGaku12 = New DataColumn("KarikataHasseiGaku12", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 12 occupies ordinals 155 to 160.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New DataColumn("KashikataHasseiGaku12", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnHasseiGaku12 = New DataColumn("HasseiGaku12", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku12)
            Me.columnZandaka12 = New DataColumn("Zandaka12", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka12)
            Me.columnHaifuHasseiGaku12 = New DataColumn("HaifuHasseiGaku12", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku12)
            Me.columnHaifuRuikeiGaku12 = New DataColumn("HaifuRuikeiGaku12", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku12)

            ' 13期
            ' 13期決算ありカラム
            Me.columnKarikataHasseiGaku13 = New DataColumn("KarikataHasseiGaku13", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Unsuffixed set 13 occupies ordinals 161 to 166, the last columns in the table, which
            ' gives a total of 11 + 78 + 78 = 167 columns.
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New DataColumn("KashikataHasseiGaku13", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13)
            Me.columnHasseiGaku13 = New DataColumn("HasseiGaku13", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku13)
            Me.columnZandaka13 = New DataColumn("Zandaka13", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka13)
            Me.columnHaifuHasseiGaku13 = New DataColumn("HaifuHasseiGaku13", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku13)
            ' HaifuRuikeiGaku13 is created last, at ordinal 166. The key constraint follows only
            ' after every column exists, and it refers to the two ID columns through their fields,
            ' so those fields must already be assigned when it runs.
            Me.columnHaifuRuikeiGaku13 = New DataColumn("HaifuRuikeiGaku13", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku13)

            '主キー
            Me.Constraints.Add(New UniqueConstraint("CZaiBumonZandakaDataKey1", New DataColumn() {Me.columnBumonNaibuID, Me.columnKamokuNaibuID}, True))

            ' The constraint just added was created with True as its last argument, which makes
            ' BumonNaibuID and KamokuNaibuID the table's primary key. While constraints are
            ' enforced, adding a second row with the same pair of IDs throws ConstraintException.
            ' Setting AllowDBNull to False means a row with DBNull in BumonNaibuID is rejected
            ' with NoNullAllowedException when it is added.
            Me.columnBumonNaibuID.AllowDBNull = False
            ' The same rule applies to KamokuNaibuID, so both halves of the key must be set before
            ' a row is added. Every other column still allows DBNull.
            Me.columnKamokuNaibuID.AllowDBNull = False

        End Sub
#End Region

    End Class

End Class
