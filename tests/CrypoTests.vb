''' <summary>
''' The Crypo window's page buttons, clicked as a user clicks them, fill Descyp_Bowser.
''' </summary>
<Collection("Forms")>
Public Class CrypoTests

    Private ReadOnly crypo As Crypo = Forms.Crypo
    ''' <summary>
    ''' Both are the program's default instances, so the boxes the buttons fill are the ones read
    ''' here.
    ''' </summary>
    Private ReadOnly view As Descyp_Bowser = Forms.Descyp_Bowser

    Public Sub New()
        crypo.Show()
    End Sub

    <Fact>
    Public Sub PairButtonPutsTheEncodeAndDecodePagesAndStartsTheTimer()
        crypo.Button61.PerformClick()
        Assert.Equal("http://www.crypo.com/eng_base64e.php", view.TextBox1.Text)
        Assert.Equal("http://www.crypo.com/eng_base64d.php", view.TextBox2.Text)
        ' Only checks that the timer is armed; the tick that loads the pages does not run here.
        Assert.True(view.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub SinglePageButtonAfterAPairLeavesTheDecodeBoxEmpty()
        ' A pair is clicked first, so the empty box below shows the earlier decode address
        ' cleared.
        crypo.Button47.PerformClick()
        crypo.Button83.PerformClick()
        Assert.Equal("http://www.crypo.com/eng_rc4.php", view.TextBox1.Text)
        Assert.Equal("", view.TextBox2.Text)
    End Sub

End Class
