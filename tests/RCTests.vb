''' <summary>Choosing a band's colour in RC, opened from RR's bands.</summary>
Public Class RCTests

    <Fact>
    Public Sub ChoosingColoursRepaintsEachBandAndTheValue()
        Dim f = Start()
        ' Both clicks choose C02, which the check below shows as red, so the bands read brown,
        ' red, red: 12 × 100 = 1200.
        Assert.True(ClickToDialog(f, "B2", Sub(d) Click(d, "C02")))
        Assert.True(ClickToDialog(f, "B1", Sub(d) Click(d, "C02")))
        Assert.Equal({Color.Brown, Color.Red, Color.Red, Color.Gold}, Bands(f, 4))
        Assert.Equal("1200", Find(f, "TB_R").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CancelLeavesBandsAndValues()
        Dim f = Start()
        ' ClickToDialog returning True shows the colour window did open, so cancelling it must
        ' keep the 10-ohm default bands and value.
        Assert.True(ClickToDialog(f, "B0", Sub(d) Click(d, "B_Cancel")))
        Assert.Equal({Color.Brown, Color.Black, Color.Black, Color.Gold}, Bands(f, 4))
        Assert.Equal("10", Find(f, "TB_R").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EachBandOffersOnlyTheColoursItsRowAllows()
        Dim f = Start()
        ' A first digit has no black, gold or silver; a 4-band multiplier has all three.
        Assert.True(ClickToDialog(f, "B0", Sub(d)
                                               Assert.False(Find(d, "C00").Enabled Or Find(d, "C10").Enabled Or Find(d, "C11").Enabled)
                                               Click(d, "B_Cancel")
                                           End Sub))
        ' Choosing C10 on the multiplier band turns the default 10 into 1, a factor of one tenth.
        Assert.True(ClickToDialog(f, "B2", Sub(d) Click(d, "C10")))
        Assert.Equal("1", Find(f, "TB_R").Text)
        f.Close()
    End Sub

End Class
