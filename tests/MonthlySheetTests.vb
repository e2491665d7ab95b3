''' <summary>
''' Each test opens a seeded worker with Foglio, which selects the worker in the main window and
''' switches to the monthly page. The test then reads the per-day controls by day index: hours,
''' weekday, holiday marker and causale cells. Clic clicks controls that have no PerformClick, such
''' as the holiday markers.
''' </summary>
Public Class MonthlySheetTests

    ''' <summary>The worker's month on the CEDOLINO page, shown as a user looks at it.</summary>
    Friend Shared Function Foglio(ByVal cognome As String) As obridex
        Dim finestra = MainWindowTests.Seleziona(cognome)
        finestra.tabella.SelectedTab = finestra.TabPage4
        Return finestra
    End Function

    Private Shared Sub Clic(ByVal controllo As Control)
        ' OnClick is protected on Control, so it is found with the NonPublic and Instance flags.
        ' Invoking it with empty event args runs the same Click handlers a mouse click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TheHireMonthShowsThePlannedHoursFromTheHireDay()
        Dim finestra = Foglio("Bianchi")
        Assert.Equal("periodo di calcolo: MAR 2023", finestra.TITOLO.Text)
        Assert.Equal("", finestra.ORE_LAVORATE(14).Text)
        Assert.Equal("4", finestra.ORE_LAVORATE(15).Text)
        Assert.Equal("SA", finestra.GIORNO(18).Text)
        Assert.Equal("", finestra.ORE_LAVORATE(18).Text)
        Assert.Equal("", finestra.ORE_LAVORATE(19).Text)
        Assert.Equal("4", finestra.ORE_LAVORATE(31).Text)
        ' These figures match 4 planned hours on each weekday from the 15th. From 15 to 31 March
        ' 2023 there are 13 weekdays, and 13 × 4 = 52.
        Assert.Equal("52", finestra.tot_ore_mese.Text)
    End Sub

    <Fact>
    Public Sub AClickedHolidayIsRemovedAndTheButtonPutsItBack()
        Dim finestra = Foglio("Neri")
        Assert.Equal("periodo di calcolo: APR 2023", finestra.TITOLO.Text)
        Assert.True(finestra.FESTIVO(10).Visible)
        Assert.True(finestra.FESTIVO(25).Visible)
        Assert.False(finestra.FESTIVO(24).Visible)
        Assert.Equal("", finestra.ORE_LAVORATE(25).Text)
        Clic(finestra.FESTIVO(25))
        Assert.False(finestra.FESTIVO(25).Visible)
        ' Once the holiday is dropped, the day gets its planned hours instead of staying blank.
        Assert.Equal("4", finestra.ORE_LAVORATE(25).Text)
        finestra.arbutton1.PerformClick()
        Assert.True(finestra.FESTIVO(25).Visible)
    End Sub

    <Fact>
    Public Sub ConfermaWritesTheCausaleDaysAndRefusesDaysOutsideTheMonth()
        Dim finestra = Foglio("Bianchi")
        finestra.causale.Items.Cast(Of ListViewItem).First(Function(r) r.Text = "F").Selected = True
        finestra.causale_ore.Text = ""
        finestra.causale_dal.Text = "20"
        finestra.causale_al.Text = "22"
        finestra.command3.PerformClick()
        ' Because causale_ore is empty, each day of the range gets its planned 4 hours.
        Assert.Equal({"4", "4", "4"}, {finestra.CA_F(20).Text, finestra.CA_F(21).Text, finestra.CA_F(22).Text})
        Assert.Equal("", finestra.CA_F(23).Text)
        Assert.True(finestra.CA_F(0).Visible)
        finestra.causale_dal.Text = "30"
        finestra.causale_al.Text = "32"
        Rispondi()
        ' Day 32 lies past the 31 days of March, so the whole range is refused and day 30 stays
        ' blank too.
        finestra.command3.PerformClick()
        Assert.Contains(Messaggi, Function(m) m.Contains("giorni non validi"))
        Assert.Equal("", finestra.CA_F(30).Text)
    End Sub
End Class
