Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiProjectGokeiZandakaWork As C_ZaiProjectGokeiZandakaWorkDataTable
        
        '''<summary>
        '''�v�lCode : Kamoku_kbn : �J�� : DB Type = Number : Data Type = String 
        '''</summary>
        Public Property KamokuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l��������Index : Gokei_naibu_id : �v�l��������Index : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l��������Index : Gokei_naibu_id : �v�l��������Index : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property GokeiNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�lCode(�����w��ΏۊO) : Gokei_code : �v�lCode(�����w��ΏۊO) : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�lCode(�����w��ΏۊO) : Gokei_code : �v�lCode(�����w��ΏۊO) : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property GokeiCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�lCode(�����w��Ώۓ���) : Gokei_code_char : �v�lCode(�����w��Ώۓ���) : DB Type = Char2 : Data Type = String 
        '''</summary>
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�lCode(�����w��Ώۓ���) : Gokei_code_char : �v�lCode(�����w��Ώۓ���) : DB Type = Char2 : Data Type = String 
        '''</summary>
        Public Property GokeiCodeChar() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l�\������ : Gokei_hyoji_name : �v�l�\������ : DB Type = Varchar2(32) : Data Type = String 
        '''</summary>
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l�\������ : Gokei_hyoji_name : �v�l�\������ : DB Type = Varchar2(32) : Data Type = String 
        '''</summary>
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l�敪 : Yoso_kbn : �v�l�敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�v�l�敪 : Yoso_kbn : �v�l�敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property YosoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�ݕ��敪 : Kari_kashi_kbn : �ݕ��敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�ݕ��敪 : Kari_kashi_kbn : �ݕ��敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�{�p�敪 : Hyo_kbn : �{�p�敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�{�p�敪 : Hyo_kbn : �{�p�敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property HyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''���x���敪 : Level_kbn : ���x���敪 : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''���x���敪 : Level_kbn : ���x���敪 : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property LevelKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����敪 : Seifu_kbn : �����敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����敪 : Seifu_kbn : �����敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�W�v��������Index : Shukeisaki_naibu_id : �W�v��������Index : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�W�v��������Index : Shukeisaki_naibu_id : �W�v��������Index : DB Type = Number : Data Type = Int32 
        '''</summary>
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����敪 : Ki_kbn : �����敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����敪 : Ki_kbn : �����敪 : DB Type = Char1 : Data Type = String 
        '''</summary>
        Public Property KiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����c�� : Kishu_zandaka : �����c�� : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�����c�� : Kishu_zandaka : �����c�� : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property KishuZandaka() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z�������c�� : Haifu_kishu_zandaka : �z�������c�� : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHaifuKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z�������c�� : Haifu_kishu_zandaka : �z�������c�� : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HaifuKishuZandaka() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������1 : Karikata_hassei_gaku1 : ������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������1 : Karikata_hassei_gaku1 : ������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������1 : Kashikata_hassei_gaku1 : ������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������1 : Kashikata_hassei_gaku1 : ������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''��������1 : Hassei_gaku1 : ��������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''��������1 : Hassei_gaku1 : ��������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�c��1 : Zandaka1 : �c��1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�c��1 : Zandaka1 : �c��1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property Zandaka1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z��������������1 : Haifu_hassei_gaku1 : �z��������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHaifuHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z��������������1 : Haifu_hassei_gaku1 : �z��������������1 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HaifuHasseiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z���݌v����1. : Haifu_ruikei_gaku1 : �z���݌v����1. : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHaifuRuikeiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z���݌v����1. : Haifu_ruikei_gaku1 : �z���݌v����1. : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HaifuRuikeiGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������2 : Karikata_hassei_gaku2 : ������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������2 : Karikata_hassei_gaku2 : ������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������2 : Kashikata_hassei_gaku2 : ������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������2 : Kashikata_hassei_gaku2 : ������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''��������2 : Hassei_gaku2 : ��������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''��������2 : Hassei_gaku2 : ��������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�c��2 : Zandaka2 : �c��2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�c��2 : Zandaka2 : �c��2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property Zandaka2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z��������������2 : Haifu_hassei_gaku2 : �z��������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHaifuHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z��������������2 : Haifu_hassei_gaku2 : �z��������������2 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HaifuHasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z���݌v����2. : Haifu_ruikei_gaku2 : �z���݌v����2. : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NHaifuRuikeiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''�z���݌v����2. : Haifu_ruikei_gaku2 : �z���݌v����2. : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property HaifuRuikeiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''������������3 : Karikata_hassei_gaku3 : ������������3 : DB Type = Number : Data Type = Decimal 
        '''</summary>
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
