''' <summary>The main window's jobs, driven through its own controls.</summary>
Public Class RRTests

    <Fact>
    Public Sub StartsWithFourBandsOfTenOhms()
        Dim f = Start()
        Assert.Equal({Color.Brown, Color.Black, Color.Black, Color.Gold}, Bands(f, 4))
        ' Brown, black, black read as 1, 0 and ×1, giving 10 ohms; gold pairs with the tolerance
        ' of 5, and four bands have no coefficient.
        Assert.Equal({"10", "5", "N/A"}, Values(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub EachBandCountHasItsLayoutAndDefaults()
        Dim f = Start()
        ' The counts are switched in turn on one form, so each row's expected texts are those seen
        ' right after moving from the row before it.
        For Each c In {New With {.N = 3, .R = "10", .E = "N/A", .T = "N/A"},
                       New With {.N = 5, .R = "100", .E = "5", .T = "N/A"},
                       New With {.N = 6, .R = "100", .E = "5", .T = "15"}}
            SetBandCount(f, c.N)
            ' Only the first N of B0 to B5 may be visible for a count of N.
            Assert.Equal(Enumerable.Range(0, 6).Select(Function(i) i < c.N), Enumerable.Range(0, 6).Select(Function(i) Find(f, "B" & i).Visible))
            Assert.Equal({c.R, c.E, c.T}, Values(f))
        Next
        ' The bands read left to right in their own order.
        Dim lefts = Enumerable.Range(0, 6).Select(Function(i) Find(f, "B" & i).Left).ToArray()
        ' This runs after the 6-band row, when all six bands are shown.
        Assert.Equal(lefts.OrderBy(Function(x) x), lefts)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedResistancePaintsTheBands()
        Dim f = Start()
        ' 4700 is the digits 4 and 7 times 100, shown as yellow, magenta and red.
        Type(f, "B_R", "TB_R", "4700")
        Assert.Equal({Color.Yellow, Color.Magenta, Color.Red}, Bands(f, 3))
        ' Two digit bands cannot show 4750, so it comes back as 4700; text that is not a number
        ' then leaves that value in place.
        Type(f, "B_R", "TB_R", "4750")
        Assert.Equal("4700", Find(f, "TB_R").Text)
        Type(f, "B_R", "TB_R", "not a number")
        Assert.Equal("4700", Find(f, "TB_R").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedResistanceIsClampedToWhatTheBandsShow()
        Dim f = Start()
        ' Three bands top out at 99 × 10^6 = 99000000 and bottom out at 10 × 0.01 = 0.1, which is
        ' why 0.01 shows brown, black, silver.
        Type(f, "B_R", "TB_R", "1E9")
        Assert.Equal("99000000", Find(f, "TB_R").Text)
        Type(f, "B_R", "TB_R", "0.01")
        Assert.Equal({Color.Brown, Color.Black, Color.Silver}, Bands(f, 3))
        SetBandCount(f, 5)
        ' Five bands top out at 999 × 10^4 = 9990000, and 0.5 rises to the smallest value, 100 ×
        ' 0.01 = 1.
        Type(f, "B_R", "TB_R", "1E9")
        Assert.Equal("9990000", Find(f, "TB_R").Text)
        Type(f, "B_R", "TB_R", "0.5")
        Assert.Equal({Color.Brown, Color.Black, Color.Black, Color.Silver}, Bands(f, 4))
        Assert.Equal("1", Find(f, "TB_R").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedResistanceBelowTenUsesGoldAndSilver()
        Dim f = Start()
        ' Gold multiplies by 0.1 and silver by 0.01: 47 × 0.1 = 4.7 and 47 × 0.01 = 0.47; with
        ' five bands 4.75 is 475 × 0.01.
        Type(f, "B_R", "TB_R", "4.7")
        Assert.Equal({Color.Yellow, Color.Magenta, Color.Gold}, Bands(f, 3))
        Type(f, "B_R", "TB_R", "0.47")
        Assert.Equal({Color.Yellow, Color.Magenta, Color.Silver}, Bands(f, 3))
        SetBandCount(f, 5)
        Type(f, "B_R", "TB_R", "4.75")
        Assert.Equal({Color.Yellow, Color.Magenta, Color.Green, Color.Silver}, Bands(f, 4))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedToleranceAndCoefficientSnapToTheNextListedValue()
        Dim f = Start()
        ' 3 is not a listed tolerance, so it rises to 5 and the tolerance band turns gold; 15
        ' rises to 20 the same way.
        Type(f, "B_E", "TB_E", "3")
        Assert.Equal({"5", Color.Gold.Name}, {Find(f, "TB_E").Text, Find(f, "B3").BackColor.Name})
        Type(f, "B_E", "TB_E", "15")
        Assert.Equal("20", Find(f, "TB_E").Text)
        SetBandCount(f, 6)
        ' With six bands, a tolerance of 2 paints B4 red, and a coefficient of 20 rises to 25,
        ' painting B5 yellow.
        Type(f, "B_E", "TB_E", "2")
        Type(f, "B_T", "TB_T", "20")
        Assert.Equal({Color.Red, Color.Yellow}, {Find(f, "B4").BackColor, Find(f, "B5").BackColor})
        Assert.Equal({"2", "25"}, {Find(f, "TB_E").Text, Find(f, "TB_T").Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub ToleranceAndCoefficientTakeNoTextThatIsNotANumber()
        Dim f = Start()
        SetBandCount(f, 6)
        ' Text that is not a number leaves both boxes at 10 and 15, the values they hold after
        ' going from four to six bands.
        Type(f, "B_E", "TB_E", "abc")
        Type(f, "B_T", "TB_T", "abc")
        Assert.Equal({"10", "15"}, {Find(f, "TB_E").Text, Find(f, "TB_T").Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub BandsWithoutToleranceOrCoefficientOnlySaySo()
        Dim f = Start()
        ' Four bands carry no coefficient and three carry neither value, yet the buttons still
        ' open a modal window; closing it leaves the tolerance box read-only.
        Assert.True(ClickToDialog(f, "B_T", Sub(d) d.Close()))
        SetBandCount(f, 3)
        Assert.True(ClickToDialog(f, "B_E", Sub(d) d.Close()))
        Assert.True(CType(Find(f, "TB_E"), TextBox).ReadOnly)
        Assert.Equal({"10", "N/A", "N/A"}, Values(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub LanguageSwitchesAndBack()
        Dim f = Start()
        Dim CB_Lang = CType(Find(f, "CB_Lang"), CheckBox)
        ' Checking CB_Lang relabels the controls in Thai, and unchecking it restores the English
        ' text.
        CB_Lang.Checked = True
        Assert.Equal({"ความต้านทาน(โอห์ม)", "คุณสมบัติ"}, {Find(f, "L_R").Text, Find(f, "GB_VALUE").Text})
        CB_Lang.Checked = False
        Assert.Equal({"Resistance (Ohms)", "Properties"}, {Find(f, "L_R").Text, Find(f, "GB_VALUE").Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub OwnerLabelShowsThePictureThenHidesIt()
        Dim f = Start()
        Dim picture = Find(f, "PictureBox1")
        Click(f, "L_Owner")
        ' Both waits pump messages with DoEvents so the form's own timing can run, and they share
        ' one 15-second limit, so a picture that never shows or never hides fails the test instead
        ' of hanging it.
        Dim until = Now.AddSeconds(15)
        While Not picture.Visible AndAlso Now < until
            Application.DoEvents()
        End While
        Assert.True(picture.Visible)
        While picture.Visible AndAlso Now < until
            Application.DoEvents()
        End While
        Assert.False(picture.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub HelpOpensOverTheMainWindowAgainAndAgain()
        Dim f = Start()
        ' Opening HELP twice checks it can be shown again after being closed; each time it must be
        ' centred across RR's width and share RR's top edge.
        For i = 1 To 2
            Assert.True(ClickToDialog(f, "B_A", Sub(d)
                                                    Assert.Equal("HELP", d.Name)
                                                    Assert.Equal(New Point(f.Left + (f.Width - d.Width) \ 2, f.Top), d.Location)
                                                    d.Close()
                                                End Sub))
        Next
        f.Close()
    End Sub

End Class
