' Shared constants for the graph and report code: an Integer-backed enum of graph items with alias
' names, two Japanese message strings, and pairs of one-character string codes.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2Const
  ''' <summary>
  ''' The ten base members take 0 through 9 in declaration order, so Uriagedaka is 0 and
  ''' Settaikousaihi is 9. Each alias reuses a base value, so Hankanhi equals
  ''' HanbaihiOyobiIppankanrihi (3), and ToString on such a value may return either name.
  ''' </summary>
  Enum SankiTsukibetsuGraph As Integer
    Uriagedaka
    Uriagegenka
    Uriagesourieki
    HanbaihiOyobiIppankanrihi
    Eigyorieki
    Keizyorieki
    Shiiredaga
    Seizogenka
    Zinkenhi
    Settaikousaihi
    ' the names the graph callers (055, 038) use, by their output-style flag and comment
    UriageRieki = Uriagesourieki
    Hankanhi = HanbaihiOyobiIppankanrihi
    KeieiRieki = Keizyorieki
    ShiireDaka = Shiiredaga
    SeizouGenka = Seizogenka
    JinkenhiGroup = Zinkenhi
    Jinkenhi = Zinkenhi
    SettaiKosaihi = Settaikousaihi
    SettaiKoutsuhi = Settaikousaihi
  End Enum
  Public Const ErrSystemEnd As String = "システム全終了時の処理でエラーが発生しました。"
  Public Const GraphNamReplaceTxt As String = "作成･出力"
End Class

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKbConst
  ''' <summary>
  ''' The pairs below all use "0" and "1". A code only has meaning within its own pair, and it must
  ''' be compared as a String, not as a number.
  ''' </summary>
  Public Const Yen As String = "0"
  Public Const SenYen As String = "1"

  Public Const FugoMinus As String = "0"
  Public Const FugoTriangle As String = "1"

  Public Const ZenkiKimatsu As String = "0"
  Public Const ZenkiDogetsu As String = "1"

  Public Const ZenzenkiKimatsu As String = "0"
  Public Const ZenzenkiDogetsu As String = "1"
End Class
