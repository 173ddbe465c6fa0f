''' <summary>
''' Tests for the month form's Month tab and for its Main entry point. ShowMonthTab builds each form
''' under the invariant culture, so "250.50" is read and "280.00" is written with a dot. The tests
''' fill the entry boxes, press buttons with PerformClick, then check the entries and the txtplmin
''' result. A timer dismisses any second window that opens during a click. Application.Idle lets the
''' Main test act once Main's message loop is running.
''' </summary>
Public Class frmmonthTests

    ' Shows the form on its Month tab, where its buttons can be clicked.
    Private Function ShowMonthTab() As frmmonth
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New frmmonth
        form.Show()
        form.tabmain.SelectedTab = form.tabmonth
        Return form
    End Function

    <Fact>
    Public Sub FigureOutGivesNetLessAllSixCosts()
        Dim form As frmmonth = ShowMonthTab()
        form.txtnet.Text = "2000"
        form.txtcar.Text = "300"
        form.txtfood.Text = "250.50"
        form.txtmort.Text = "49.50"
        form.txtut.Text = "900"
        form.txttaxes.Text = "100"
        form.txtclothes.Text = "120"
        form.cmdex.PerformClick()
        ' 2000 less 300, 250.50, 49.50, 900, 100 and 120 (1720 in all) leaves 280, shown with two
        ' decimals.
        Assert.Equal("280.00", form.txtplmin.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub FigureOutWithAnEmptyEntryShowsAMessageAndKeepsTheResult()
        Dim form As frmmonth = ShowMonthTab()
        form.txtplmin.Text = "280.00"
        form.txtut.Text = ""
        Dim messageShown As Boolean = False
        ' Every 200 ms while the click runs, this closes the first open form other than the test's
        ' form and records that one appeared, so a window waiting for input cannot hold the click
        ' forever.
        Dim closeMessage As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closeMessage.Tick, Sub()
                                          For Each open As Form In Application.OpenForms
                                              If open IsNot form Then
                                                  closeMessage.Stop()
                                                  messageShown = True
                                                  open.Close()
                                                  Exit For
                                              End If
                                          Next
                                      End Sub
        closeMessage.Start()
        form.cmdex.PerformClick()
        ' Stops the timer if no window ever appeared, so it cannot fire after the test.
        closeMessage.Stop()
        Assert.True(messageShown)
        Assert.Equal("280.00", form.txtplmin.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ClearFieldsEmptiesTheEntriesAndKeepsTheResult()
        Dim form As frmmonth = ShowMonthTab()
        form.txtplmin.Text = "280.00"
        form.cmdclear.PerformClick()
        For Each entry As TextBox In New TextBox() {form.txtnet, form.txtcar, form.txtfood, form.txtmort, form.txtut, form.txttaxes, form.txtclothes}
            Assert.Equal("", entry.Text)
        Next
        Assert.Equal("280.00", form.txtplmin.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EndProgramClosesTheWindowStartedByMain()
        ' -1 means "not clicked yet". Idle fires repeatedly, so this makes the handler act only
        ' once, on the first idle with a form open.
        Dim openAfterClick As Integer = -1
        Dim clickEndProgram As EventHandler = Sub()
                                                   If openAfterClick < 0 AndAlso Application.OpenForms.Count > 0 Then
                                                       Dim form As frmmonth = CType(Application.OpenForms(0), frmmonth)
                                                       form.cmdexit.PerformClick()
                                                       openAfterClick = Application.OpenForms.Count
                                                       ' Ends Main should the click have left the window open.
                                                       form.Close()
                                                   End If
                                               End Sub
        AddHandler Application.Idle, clickEndProgram
        Try
            frmmonth.Main()
        Finally
            RemoveHandler Application.Idle, clickEndProgram
        End Try
        ' Zero means the click alone closed every open form.
        Assert.Equal(0, openAfterClick)
    End Sub
End Class
