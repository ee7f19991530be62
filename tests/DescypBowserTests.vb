''' <summary>
''' Timer2 hands the addresses of a click to the page views once, then stops.
''' </summary>
<Collection("Forms")>
Public Class DescypBowserTests

    <Fact>
    Public Sub TickLoadsThePagesOnceAndStopsTheTimer()
        Forms.Crypo.Show()
        Forms.Crypo.Button46.PerformClick()
        Dim view = Forms.Descyp_Bowser
        Pump(Function() Not view.Timer2.Enabled)
        Assert.False(view.Timer2.Enabled)
        Assert.Equal("http://www.crypo.com/eng_fasciie.php", view.TextBox1.Text)
        Assert.Equal("http://www.crypo.com/eng_fasciid.php", view.TextBox2.Text)
    End Sub

End Class
