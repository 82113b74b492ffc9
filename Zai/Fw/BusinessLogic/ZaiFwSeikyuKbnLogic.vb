' Serves SeikyuKbn rows from a Shared cache of dated snapshots, filtered by a date or a date range
' and by two flags. MakeSeikyuKbnData runs on first use. It reads every row once, builds one
' snapshot per distinct FromDate (newest first) and records the span of rows with ControlKbn "2"
' or "3". GetSeikyuKbn picks the snapshot in effect on one date, GetSeikyuKbnMaster merges the
' snapshots at two dates, and GetSeikyuKbnGenpon merges all snapshots. The cache is filled once
' from the first caller's JimushoID and reused whatever later userContext is passed.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwSeikyuKbnLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 請求区分 past from at current date
    ''' </summary>
    Public Shared results As Dictionary(Of DateTime, List(Of ZaiFwSeikyuKbnData))

    ''' <summary>
    ''' 経過措置適用期間開始日取得
    ''' </summary>
    Private Shared _fromKeikasochi As DateTime

    ''' <summary>
    ''' 経過措置適用期間終了日取得
    ''' </summary>
    Private Shared _toKeikasochi As DateTime

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()

    End Sub


    ''' <summary>
    ''' 請求区分全取得
    ''' </summary>
    Public Function GetSeikyuKbn(ByVal userContext As UserContextData, _
                                 ByVal targetDate As DateTime, _
                                 ByVal useKeikasochiOutSide As Boolean, _
                                 ByVal useKeikasochiKimatsu As Boolean) _
                                 As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)


        ' Every public entry lazily builds the Shared cache; nothing in this class resets it
        ' afterwards.
        If results Is Nothing Then
            MakeSeikyuKbnData(userContext)
        End If

        ' MinValue is tested before the 1900 clamp, so an unset date gives an empty list rather
        ' than the oldest snapshot.
        If targetDate.Equals(DateTime.MinValue) Then
            Return (New List(Of ZaiFwSeikyuKbnData)).AsReadOnly()
        End If

        ' Earlier dates are raised to 1900/01/01, so they select the same snapshot as that date.
        If targetDate < DateTime.Parse("1900/01/01") Then
            targetDate = DateTime.Parse("1900/01/01")
        End If

        ' Keys were added newest first, so the first key not later than targetDate is the snapshot
        ' in effect: with keys D3>D2>D1, a date between D2 and D3 picks D2, and some snapshot must
        ' start on or before the date. A row survives only if useKeikasochiOutSide is True or
        ' UseOutSide is after the date, and only if useKeikasochiKimatsu is True or ControlKbn is
        ' not "3".
        Return results.Where(Function(row As KeyValuePair(Of DateTime, List(Of ZaiFwSeikyuKbnData))) _
                                 row.Key <= targetDate).FirstOrDefault().Value.Where(Function(row As ZaiFwSeikyuKbnData) _
                                                       ((useKeikasochiOutSide OrElse row.UseOutSide > targetDate) _
                                                        AndAlso _
                                                        (useKeikasochiKimatsu OrElse row.ControlKbn <> "3"))).OrderBy(Function(x) x.Code).ToList().AsReadOnly()
    End Function
    
    ''' <summary>
    ''' スリム化期間終了まで取得
    ''' </summary>
    Public Function GetSeikyuKbnMaster(ByVal userContext As UserContextData, _
                                 ByVal targetDateFrom As DateTime, _
                                 ByVal targetDateTo As DateTime, _
                                 ByVal useKeikasochiOutSide As Boolean, _
                                 ByVal useKeikasochiKimatsu As Boolean) _
                                 As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)


        If results Is Nothing Then
            MakeSeikyuKbnData(userContext)
        End If

        ' There is no MinValue check here, so an unset bound is clamped to 1900/01/01 and still
        ' returns rows.
        If targetDateFrom < DateTime.Parse("1900/01/01") Then
            targetDateFrom = DateTime.Parse("1900/01/01")
        End If

        If targetDateTo < DateTime.Parse("1900/01/01") Then
            targetDateTo = DateTime.Parse("1900/01/01")
        End If

        ' Same snapshot choice and filter as GetSeikyuKbn at the From date, with GetList2
        ' repeating it at the To date; snapshots between the two dates are not consulted.
        Dim GetList1 As List(Of ZaiFwSeikyuKbnData) = results.Where(Function(row As KeyValuePair(Of DateTime, List(Of ZaiFwSeikyuKbnData))) _
                                 row.Key <= targetDateFrom).FirstOrDefault().Value.Where(Function(row As ZaiFwSeikyuKbnData) _
                                                       ((useKeikasochiOutSide OrElse row.UseOutSide > targetDateFrom) _
                                                        AndAlso _
                                                        (useKeikasochiKimatsu OrElse row.ControlKbn <> "3"))).ToList()

        Dim GetList2 As List(Of ZaiFwSeikyuKbnData) = results.Where(Function(row As KeyValuePair(Of DateTime, List(Of ZaiFwSeikyuKbnData))) _
         row.Key <= targetDateTo).FirstOrDefault().Value.Where(Function(row As ZaiFwSeikyuKbnData) _
                               ((useKeikasochiOutSide OrElse row.UseOutSide > targetDateTo) _
                                AndAlso _
                                (useKeikasochiKimatsu OrElse row.ControlKbn <> "3"))).ToList()

        ' The longer list is the base, and rows of the other list whose SeikyuKbn it lacks are
        ' appended, which gives a union keyed by SeikyuKbn. On a tie GetList2 is the base, and the
        ' base supplies the row for any SeikyuKbn found in both lists.
        If GetList1.Count > GetList2.Count Then

            For Each target As ZaiFwSeikyuKbnData In GetList2
                If Not GetList1.Exists(Function(x) x.SeikyuKbn = target.SeikyuKbn) Then
                    GetList1.Add(target)
                End If
            Next
            ' Re-sorted by Code because appended rows follow the base rows.
            Return GetList1.OrderBy(Function(x) x.Code).ToList().AsReadOnly()

        Else
            For Each target As ZaiFwSeikyuKbnData In GetList1
                If Not GetList2.Exists(Function(x) x.SeikyuKbn = target.SeikyuKbn) Then
                    GetList2.Add(target)
                End If
            Next
            Return GetList2.OrderBy(Function(x) x.Code).ToList().AsReadOnly()
        End If

    End Function

    ''' <summary>
    ''' 請求区分全取得(現物のみ)
    ''' </summary>
    Public Function GetSeikyuKbnGenpon(ByVal userContext As UserContextData) _
                                       As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)


        If results Is Nothing Then
            MakeSeikyuKbnData(userContext)
        End If

        ' Starts from the newest snapshot minus IsMasterHide rows; only this snapshot is filtered,
        ' so rows added from older snapshots keep any IsMasterHide value.
        Dim data As List(Of ZaiFwSeikyuKbnData) = results.Values(0).Where(Function(row As ZaiFwSeikyuKbnData) _
                                                   row.IsMasterHide = False).ToList

        ' Each older snapshot adds only SeikyuKbn values not yet present, so every SeikyuKbn
        ' appears once and the first snapshot to supply it wins.
        For d As Integer = 1 To results.Values.Count - 1
            For Each value As ZaiFwSeikyuKbnData In results.Values(d)
                If data.FirstOrDefault(Function(row As ZaiFwSeikyuKbnData) row.SeikyuKbn = value.SeikyuKbn) Is Nothing Then
                    data.Add(value)
                End If
            Next
        Next

        Return data.OrderBy(Function(x) x.Code).ToList().AsReadOnly()

    End Function

    ''' <summary>
    ''' 経過措置適用開始日取得
    ''' </summary>
    Public Function GetFromKeikasochi(ByVal userContext As UserContextData) As DateTime

        ' The two dates are set only by the cache load, so this goes through the same lazy load
        ' before reading them.
        If results Is Nothing Then
            MakeSeikyuKbnData(userContext)
        End If
        Return _fromKeikasochi

    End Function

    ''' <summary>
    ''' 経過措置適用終了日取得
    ''' </summary>
    Public Function GetToKeikasochi(ByVal userContext As UserContextData) As DateTime

        If results Is Nothing Then
            MakeSeikyuKbnData(userContext)
        End If
        Return _toKeikasochi

    End Function

    ''' <summary>
    ''' Queries on every call with the same arguments MakeSeikyuKbnData uses, neither reading nor
    ''' refreshing the Shared cache.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    Public Function GetSeikyuKbnData(ByVal userContext As UserContextData) As ZaiSeikyuKbnInfoData
        Dim dac As New DataAccess.ZaiSeikyuKbnInfoDac

        Return dac.SelectInfo(userContext.JimushoID, _
                              0, _
                              Nothing, _
                              Nothing, _
                              0)

    End Function


    ''' <summary>
    ''' The dictionary is built locally and published to results only after both dates are set, so
    ''' any cache this method publishes already has them.
    ''' </summary>
    Private Sub MakeSeikyuKbnData(ByVal userContext As UserContextData)

        Dim loaded As New Dictionary(Of DateTime, List(Of ZaiFwSeikyuKbnData))

        Dim dac As New DataAccess.ZaiSeikyuKbnInfoDac

        'View取得
        Dim data As ZaiSeikyuKbnInfoData = _
            dac.SelectInfo(userContext.JimushoID, _
                           0, _
                           Nothing, _
                           Nothing, _
                           0)

        Dim dv As DataView = data.M_ZaiSeikyuKbnInfo.DefaultView
        ' Sorting descending before ToTable makes the distinct FromDate rows, and so the
        ' dictionary keys, run newest first; the snapshot lookups depend on that order.
        dv.Sort = "FromDate desc"
        For Each row As DataRow In dv.ToTable("DistinctTable", True, "FromDate").Rows
            Dim fromdate As DateTime = CType(row.Item("FromDate"), DateTime)


            Dim newRow As New List(Of ZaiFwSeikyuKbnData)
            ' A snapshot holds rows valid on fromdate (FromDate<=fromdate<=ToDate) plus rows whose
            ' UseOutSide is on or before it. The latter stay so that useKeikasochiOutSide can
            ' still return them.
            For Each row1 As ZaiSeikyuKbnInfoData.M_ZaiSeikyuKbnInfoRow In data.M_ZaiSeikyuKbnInfo.Select(String.Format( _
                                            "(FromDate<=#{0}# AND ToDate>=#{0}#) OR UseOutSide<=#{0}# ", fromdate), _
                                            "SeikyuKbn ASC")
                ' Field values are copied into new ZaiFwSeikyuKbnData objects, so the cache holds
                ' no DataRow.
                newRow.Add(New ZaiFwSeikyuKbnData() With {.SeikyuKbn = row1.SeikyuKbn, _
                                                          .HyojiName = row1.HyojiName, _
                                                          .Name = row1.Name, _
                                                          .Ryakusho = row1.Ryakusho, _
                                                          .ControlKbn = row1.ControlKbn, _
                                                          .Remarks = row1.Remarks, _
                                                          .UseOutSide = row1.UseOutSide, _
                                                          .IsMasterHide = row1.IsMasterHide, _
                                                          .MasterHyojiName = row1.MasterHyojiName, _
                                                          .MasterName = row1.MasterName, _
                                                          .MasterRyakusho = row1.MasterRyakusho, _
                                                          .Code = row1.Code, _
                                                          .FromDate = row1.FromDate, _
                                                          .ToDate = row1.ToDate})

            Next

            loaded.Add(fromdate, newRow)
        Next

        ' ControlKbn "3" is also the value the useKeikasochiKimatsu filter excludes.
        Dim keikasocihiji As IEnumerable(Of ZaiSeikyuKbnInfoData.M_ZaiSeikyuKbnInfoRow) = _
            data.M_ZaiSeikyuKbnInfo.Where(Function(x) x.ControlKbn = "2" OrElse x.ControlKbn = "3")


        ' At least one row with ControlKbn "2" or "3" must exist, since Min and Max throw on an
        ' empty sequence.
        _fromKeikasochi = keikasocihiji.Min(Function(x) x.FromDate)
        _toKeikasochi = keikasocihiji.Max(Function(x) x.ToDate)

        results = loaded

    End Sub


End Class
