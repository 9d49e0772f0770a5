<Assembly: CollectionBehavior(MaxParallelThreads:=1)>

''' <summary>
''' The jobs of the main window and its Date and Time panel, run through one window as the program
''' shows it, since the program has one panel for all its callers. They expect TZ=Australia/Adelaide.
''' </summary>
Public Class MainFormTests

    Private Shared ReadOnly window As New MainForm()

    ''' <summary>
    ''' Shows the window and chooses "Date and Time" in its list, as a user does.
    ''' </summary>
    Private Shared Function ChooseDateAndTime() As DateTime
        window.Show()
        window.lstPanels.SelectedItem = "Date and Time"
        Application.DoEvents()
        Return DateTime.GetInstance()
    End Function

    ''' <summary>
    ''' Lets the window's messages and timers run until done, for a few seconds at most.
    ''' </summary>
    Private Shared Sub RunUntil(ByVal done As Func(Of Boolean))
        Dim giveUp As Date = Date.Now.AddSeconds(3)
        Do Until done() OrElse Date.Now > giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub ChoosingDateAndTimeShowsThePanelWithItsValues()
        Dim panel As DateTime = ChooseDateAndTime()

        Assert.Same(panel, window.pnlTask.Controls(0))
        Assert.True(panel.Visible)
        Assert.NotNull(panel.picDateTime.Image)
        Assert.NotNull(panel.BackgroundImage)
        Assert.Equal("ACST", panel.lblTimeZone.Text)
        Dim offset As Double = If(panel.lblDaylight.Text = "Daylight Savings Is In Effect", 10.5, 9.5)
        Assert.Equal(offset & " Hours", panel.lblOffsetFromUTC.Text)
        Assert.Equal(10, Date.Parse(panel.lblDaylightStartDate.Text).Month)
        Assert.Equal(4, Date.Parse(panel.lblDaylightEndDate.Text).Month)
        Dim universal As Date = Date.Parse(panel.lblUniversalDateTime.Text)
        Dim local As Date = Date.Parse(panel.lblLocalDateTime.Text)
        Assert.InRange((local - universal).TotalSeconds, offset * 3600 - 1, offset * 3600 + 1)
    End Sub

    <Fact>
    Public Sub ClockLabelsChangeWhileThePanelIsShown()
        Dim panel As DateTime = ChooseDateAndTime()
        Dim local As String = panel.lblLocalDateTime.Text
        Dim universal As String = panel.lblUniversalDateTime.Text

        RunUntil(Function() panel.lblLocalDateTime.Text <> local AndAlso _
                            panel.lblUniversalDateTime.Text <> universal)

        Assert.NotEqual(local, panel.lblLocalDateTime.Text)
        Assert.NotEqual(universal, panel.lblUniversalDateTime.Text)
    End Sub

    <Fact>
    Public Sub FocusLeavingThePanelStopsTheClock()
        Dim panel As DateTime = ChooseDateAndTime()
        window.lstPanels.Focus()
        window.SelectNextControl(window.lstPanels, True, True, True, True)
        Application.DoEvents()
        Assert.True(panel.ContainsFocus)
        Assert.True(panel.tmrDateTime.Enabled)
        Try
            window.lstPanels.Focus()
            Application.DoEvents()

            Assert.False(panel.tmrDateTime.Enabled)

            ChooseDateAndTime()
            Assert.True(panel.tmrDateTime.Enabled)
        Finally
            ' The panel is one for all the tests: start its clock again for the others.
            panel.tmrDateTime.Enabled = True
        End Try
    End Sub

    <Fact>
    Public Sub EveryCallerGetsTheSamePanel()
        Assert.Same(DateTime.GetInstance(), DateTime.GetInstance())
    End Sub

End Class
