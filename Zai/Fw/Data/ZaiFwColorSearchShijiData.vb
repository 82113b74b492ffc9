' Holds the conditions and background colours used to colour printed rows automatically: an input
' kind, a tax-rate kind, a tax-category range, a claim kind, an ordinary RGB background and a
' reduced-rate RGB background with a flag for it. The constructor fills every property through
' SetDefault. SetValue then either copies the first row of a ZaiColorDisplaySettingData table or
' falls back to those same defaults, so every property is assigned after either call.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 印字色自動設定指示情報
''' </summary>
Public Class ZaiFwColorSearchShijiData

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        SetDefault()
    End Sub

#Region "プロパティ"

    ''' <summary>
    '''入力区分 
    ''' </summary>
    Public Property ColorInputKbn As String

    ''' <summary>
    ''' 税率区分 ※"01000"(税込)、"01001"(非課)、"01002"(課税)
    ''' </summary>
    Public Property ColorZeiritsuKbn As String


    ''' <summary>
    ''' 課税区分From ※19～0まで
    ''' </summary>
    Public Property ColorKazeiKbnFrom As Integer

    ''' <summary>
    ''' 課税区分To
    ''' </summary>
    Public Property ColorKazeiKbnTo As Integer


    ''' <summary>
    ''' 請求区分.
    ''' </summary>
    Public Property ColorSeikyuKbn As String

    ''' <summary>
    ''' Red, green and blue parts of the ordinary background colour. SetDefault gives 255, 210, 210,
    ''' and SetValue copies them unchanged from the row.
    ''' </summary>
    Public Property BackColorRed As Integer
    Public Property BackColorGreen As Integer
    Public Property BackColorBlue As Integer


#End Region

    ''' <summary>
    ''' Resets every property to its fallback value. It is called by the constructor and by SetValue
    ''' when there is no settings row, so both paths leave identical values.
    ''' </summary>
    Public Sub SetDefault()
        Me.ColorInputKbn = String.Empty
        Me.ColorZeiritsuKbn = String.Empty
        ' Both ends of the tax-category range default to 34. A null column read by SetValue gives
        ' -1 instead.
        Me.ColorKazeiKbnFrom = 34
        Me.ColorKazeiKbnTo = 34
        Me.ColorSeikyuKbn = String.Empty

        ' By default the reduced-rate colour is switched on, with background 255, 192, 128, next
        ' to the ordinary 255, 210, 210.
        Me.KeigenZeiColorDisplayKbn = True
        Me.BackColorRed = 255
        Me.BackColorGreen = 210
        Me.BackColorBlue = 210

        Me.KeigenZeiBackColorRed = 255
        Me.KeigenZeiBackColorGreen = 192
        Me.KeigenZeiBackColorBlue = 128

    End Sub

    ''' <summary>
    ''' 値を指定します
    ''' </summary>
    ''' <param name="colorDisplaySettingData">印字色自動設定情報</param>
    ''' <remarks></remarks>
    Public Sub SetValue(ByVal colorDisplaySettingData As ZaiColorDisplaySettingData)
        'データがない場合は、デフォルト設定を行う
        If colorDisplaySettingData Is Nothing OrElse colorDisplaySettingData.M_ZaiColorDisplaySetting.Rows.Count = 0 Then
            ' A null argument and an empty table both end here. Exit Sub skips the read below,
            ' because an empty table has no row 0 to read.
            Me.SetDefault()
            Exit Sub
        End If

        ' Only the first row is used, and any further rows are ignored.
        Dim row As ZaiColorDisplaySettingData.M_ZaiColorDisplaySettingRow = colorDisplaySettingData.M_ZaiColorDisplaySetting(0)

        Me.ColorInputKbn = row.InputKbn
        Me.ColorZeiritsuKbn = row.ZeiritsuKbn
        ' A null bound column becomes -1. For example, a null KazeiKbnFrom with KazeiKbnTo 5 gives
        ' the range -1 to 5.
        Me.ColorKazeiKbnFrom = If(row.IsKazeiKbnFromNull(), -1, row.KazeiKbnFrom)
        Me.ColorKazeiKbnTo = If(row.IsKazeiKbnToNull(), -1, row.KazeiKbnTo)
        Me.ColorSeikyuKbn = row.SeikyuKbn


        ' The flag and both colour triples are copied exactly as the row stores them.
        Me.KeigenZeiColorDisplayKbn = row.KeigenZeiColorDisplayKbn
        Me.BackColorRed = row.BackColorRed
        Me.BackColorGreen = row.BackColorGreen
        Me.BackColorBlue = row.BackColorBlue

        Me.KeigenZeiBackColorRed = row.KeigenZeiBackColorRed
        Me.KeigenZeiBackColorGreen = row.KeigenZeiBackColorGreen
        Me.KeigenZeiBackColorBlue = row.KeigenZeiBackColorBlue
    End Sub

    ''' <summary>
    ''' 消費税軽減税率対応－１
    ''' 軽減税率の設定を通常の課税区分色より優先する設定か意味する。
    ''' </summary>
    ''' <returns></returns>
    Public Property KeigenZeiColorDisplayKbn As Boolean

    '軽減税率

    ''' <summary>
    ''' 軽減税率_赤
    ''' </summary>
    ''' <returns></returns>
    Public Property KeigenZeiBackColorRed As Integer

    ''' <summary>
    ''' 軽減税率_緑
    ''' </summary>
    ''' <returns></returns>
    Public Property KeigenZeiBackColorGreen As Integer

    ''' <summary>
    ''' 軽減税率_青
    ''' </summary>
    ''' <returns></returns>
    Public Property KeigenZeiBackColorBlue As Integer

End Class
