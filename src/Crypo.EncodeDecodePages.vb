' Twenty-two click handlers each bring up the Descyp_Bowser form, load fixed page addresses into
' its TextBox1 and TextBox2, then start its Timer2. The first fourteen handlers (Button49 to
' Button61, plus Button63) put one address in TextBox1 and a matching address in TextBox2; the two
' differ only in the last letter before the extension, e for TextBox1 and d for TextBox2. The
' other eight (Button71 to Button78) fill TextBox1 alone, with a page ending in p or c, and leave
' TextBox2 empty. Every handler keeps the same order: show, clear both boxes, select both, fill,
' then enable the timer, so the timer never starts before the boxes hold their new text.
Partial Public Class Crypo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing this again while Descyp_Bowser is already open works on that form's boxes again:
    ''' they are emptied and refilled, so text from an earlier click never piles up.
    ''' </summary>
    Private Sub Button60_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' Show comes before the Select calls because a control on a hidden form cannot take focus;
        ' calling Show on a form that is already visible only keeps it visible.
        Descyp_Bowser.Show()
        ' Both boxes must be emptied first because the fill lines use +=; without this, a second
        ' click would join the new address onto the old one, giving one long string made of two
        ' addresses.
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        ' Select runs on TextBox1 and then on TextBox2, so the second call moves the focus and it
        ' ends on TextBox2.
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        ' The boxes were just cleared, so += leaves each holding exactly one address: the e page
        ' in TextBox1 and the d page in TextBox2.
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_armon64e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_armon64d.php"
        ' Enabling the timer last means its first Tick, which comes only after its Interval has
        ' passed, finds both boxes already filled.
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button60 with a different e/d pair, so any change to the shared order has to
    ''' be made in each handler.
    ''' </summary>
    Private Sub Button59_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        ' TextBox1 again gets the e page and TextBox2 the d page of the same pair.
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_atom128e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_atom128d.php"
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button60; only the page pair differs.
    ''' </summary>
    Private Sub Button61_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_base64e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_base64d.php"
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button63_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_esab46e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_esab46d.php"
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button60; the boxes are cleared first so += does not stack addresses.
    ''' </summary>
    Private Sub Button58_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ezip64e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_ezip64d.php"
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button57_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_feron74e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_feron74d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60; focus again ends on TextBox2.
    ''' </summary>
    Private Sub Button56_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_gila7e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_gila7d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button55_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_hazz15e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_hazz15d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60; the timer is enabled only after both boxes are set.
    ''' </summary>
    Private Sub Button54_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_megan35e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_megan35d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button53_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_okto3e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_okto3d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60, with a blank line before the first call that has no effect.
    ''' </summary>
    Private Sub Button52_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_tigo3fxe.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_tigo3fxd.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button51_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_tripo5e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_tripo5d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60, for another e/d pair.
    ''' </summary>
    Private Sub Button50_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_zara128e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_zara128d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as Button60; this is the last handler that fills both boxes.
    ''' </summary>
    Private Sub Button49_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_zong22e.php"
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_zong22d.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' First of the handlers that fill one box: TextBox1 gets a page ending in p, and TextBox2
    ''' stays empty.
    ''' </summary>
    Private Sub Button77_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_aer256p.php"
        ' Adding an empty string to the cleared box changes nothing, so TextBox2 ends this handler
        ' empty, unlike in the handlers above.
        Descyp_Bowser.TextBox2.Text += ""
        ' Timer2 starts with TextBox2 empty here, so both the one-address case and the two-address
        ' case reach the same timer.
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler like Button77: a p page in TextBox1, TextBox2 left empty.
    ''' </summary>
    Private Sub Button75_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_armon64p.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler; here the TextBox1 page ends in c rather than p, and TextBox2 is left
    ''' empty.
    ''' </summary>
    Private Sub Button74_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_atom128c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler with a c page; TextBox2 is still cleared first, so text left by an
    ''' earlier two-address click does not remain.
    ''' </summary>
    Private Sub Button76_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_base64c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler with a c page; the steps match Button77.
    ''' </summary>
    Private Sub Button78_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_esab46c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler with a p page; TextBox2 ends empty.
    ''' </summary>
    Private Sub Button73_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ezip64p.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Single-address handler with a c page; the steps match Button77.
    ''' </summary>
    Private Sub Button72_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_feron74c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Last single-address handler, with a c page; like all the others it clears both boxes before
    ''' it fills TextBox1 and starts Timer2.
    ''' </summary>
    Private Sub Button71_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click

        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_gila7c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

End Class
