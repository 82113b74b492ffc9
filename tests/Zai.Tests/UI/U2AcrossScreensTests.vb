Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' What every screen shows its user, through a screen the menu opens: a month typed into a month box stands.
''' </summary>
<Collection("Database")>
Public Class U2AcrossScreensTests

    ''' <summary>Types into the box as its user does: focus, keys, then Tab out of it.</summary>
    Private Shared Sub TypeInto(box As Control, text As String)
        box.Focus()
        Application.DoEvents()
        box.Text = text
        Application.DoEvents()
        box.FindForm().SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>02-54 trial balance: the month boxes show the voucher-count popup; a typed month is not replaced by its row.</summary>
    <Fact>
    Public Sub ATypedMonthStandsOverThePopup()
        Dim popup As Boolean
        Dim kept As New List(Of Object)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuGtShisanhyoOutput", Sub(screen)
                                            For Each name As String In {"uclFromOutputMonthID", "uclToOutputMonthID"}
                                                Dim month = DirectCast(screen.Controls.Find(name, True).Single(), ZaiFwTsukiAppointTextEditor)
                                                Dim box As Control = month.Controls.Find("txtTsukiAppoint", True).Single()
                                                box.Focus()
                                                Application.DoEvents()
                                                popup = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any(Function(f) f.Visible)
                                                TypeInto(box, "6")
                                                kept.Add(month.Value)
                                            Next
                                        End Sub)
        Assert.True(popup)
        Assert.Equal({CObj(6D), CObj(6D)}, kept.ToArray())
    End Sub

    ''' <summary>
    ''' 08-31 calculation period, set once before (a period kind saved): F10 asks whether to change the period, its words
    ''' from the message master with the dates and period names in place (the account-system question before it answered
    ''' Yes, this one No: nothing is saved).
    ''' </summary>
    <Fact>
    Public Sub AMessageShowsItsParameterValues()
        Dim boxes As Integer = 0
        Dim job As New BMenuJob(Function(f)
                                    boxes += 1
                                    Return If(boxes = 1, BMenuJob.Yes(f), BMenuJob.No(f))
                                End Function)
        CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfKeisanKikanSettei", Sub(screen)
                                                                          DirectCast(screen.Controls.Find("optKeisanKikankbn1", True)(0), RadioButton).Checked = True
                                                                          BMenuJob.Press(screen, 10)
                                                                      End Sub))
        Dim asked As String = job.Messages.Single(Function(m) m.Contains("計算期間を"))
        Assert.DoesNotContain("MessageParameter", asked)
        Assert.DoesNotContain("{", asked)
        Assert.Contains("年 4月 1日～", asked)
    End Sub

End Class
