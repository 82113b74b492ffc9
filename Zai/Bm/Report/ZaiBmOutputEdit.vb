' Prints the rows of C_ZaiBumonOutput, taken from the ZaiBmOutputResultData held in
' OutputInfo.Customize, as a section report with one detail row per record. ReportStart fetches
' that object and sets it as the data source, DataInitialize then binds each text box to a column
' by name, and Detail_Format runs for each row to show the KaisoLine guide lines that match the
' row's Kaisou value. PageHeader_Format fills the client fields on each page from the user
' context, and ReportEnd drops the stored data object. Every handler rethrows any exception
' unchanged.
Partial Public Class ZaiBmOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Set in ReportStart and cleared in ReportEnd, so it holds the result data only for one run of
    ''' the report.
    ''' </summary>
    Dim customInfo As Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmOutputResultData

    Private Sub ZaiBmOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try
            ' CType throws if Customize holds any other type, so the report cannot start.
            customInfo = CType(Me.OutputInfo.Customize, Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmOutputResultData)
            ' The data source is set here, before DataInitialize binds the field names to its
            ' columns.
            Me.DataSource = customInfo.BumonOutputDs.C_ZaiBumonOutput

            ' A running page count over the whole report makes each header show its own page
            ' number.
            Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
            Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Catch ex As Exception
            ' A bare Throw keeps the original stack trace, so this Catch, like those in the other
            ' handlers, adds no handling of its own.
            Throw
        End Try

    End Sub

    Private Sub ZaiBmOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Try
            ' Detail_Format reads the "Kaisou" column by name, so renaming it here breaks the
            ' guide lines.
            Me.Kaiso.DataField = "Kaisou"
            Me.BumonCode.DataField = "BumonCode"
            Me.BumonName8.DataField = "BumonNameLv8"
            Me.BumonName7.DataField = "BumonNameLv7"
            Me.BumonName6.DataField = "BumonNameLv6"
            Me.BumonName5.DataField = "BumonNameLv5"
            Me.BumonName4.DataField = "BumonNameLv4"
            Me.BumonName3.DataField = "BumonNameLv3"
            Me.BumonName2.DataField = "BumonNameLv2"
            Me.BumonName1.DataField = "BumonNameLv1"
            Me.BumonName0.DataField = "BumonNameLv0"
            Me.Furigana.DataField = "Furigana"


        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ZaiBmOutputEdit_Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            ' Each KaisoLineN is visible exactly when Kaisou is at most N, so deeper rows show
            ' fewer lines: Kaisou 5 shows KaisoLine5, 6 and 7 and hides 0 to 4, Kaisou 0 shows all
            ' eight, and 8 or more hides them all. A null or non-numeric Kaisou makes CInt throw.
            If CInt(Me.Fields("Kaisou").Value) <= 7 Then
                Me.KaisoLine7.Visible = True
            Else
                Me.KaisoLine7.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 6 Then
                Me.KaisoLine6.Visible = True
            Else
                Me.KaisoLine6.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 5 Then
                Me.KaisoLine5.Visible = True
            Else
                Me.KaisoLine5.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 4 Then
                Me.KaisoLine4.Visible = True
            Else
                Me.KaisoLine4.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 3 Then
                Me.KaisoLine3.Visible = True
            Else
                Me.KaisoLine3.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 2 Then
                Me.KaisoLine2.Visible = True
            Else
                Me.KaisoLine2.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 1 Then
                Me.KaisoLine1.Visible = True
            Else
                Me.KaisoLine1.Visible = False
            End If
            If CInt(Me.Fields("Kaisou").Value) <= 0 Then
                Me.KaisoLine0.Visible = True
            Else
                Me.KaisoLine0.Visible = False
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            ' The client ID and name come from the user context, not the data source, so every
            ' page shows the same client.
            KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
            KomonsakiName.Value = Me.UserContext.Komonsaki.Name

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ZaiBmOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        Try
            ' A later run gets its data object again from ReportStart, which sets this field anew.
            customInfo = Nothing
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
