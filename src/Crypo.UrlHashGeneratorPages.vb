Partial Public Class Crypo
    Inherits Form

    ''' <summary>
    ''' Every handler below runs the same steps in the same order and differs only in the page
    ''' address written into TextBox1. A new button should copy that order.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Every handler works on the same Descyp_Bowser, so all buttons drive one window, and a
        ' click replaces the address set by the click before it. Show comes first so the window is
        ' visible before its fields change.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        ' Both fields are cleared on every click, even if the window was already open with other
        ' text in it.
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        ' TextBox2 is selected after TextBox1, so input focus ends on TextBox2. Swapping these two
        ' lines would leave focus on TextBox1 instead.
        Descyp_Bowser.TextBox2.Select()

        ' TextBox1 was emptied above, so after this += it holds only this page address. Without
        ' the clearing, the address would be added to the end of whatever an earlier click left
        ' there.
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_urle.php"
        ' Adding an empty string changes nothing, so TextBox2 stays empty from the clearing above.
        ' No handler here puts any text into TextBox2.
        Descyp_Bowser.TextBox2.Text += ""
        ' The timer is enabled only after TextBox1 holds the full address, so a tick cannot find a
        ' stale or half-written address. Each handler ends with this step, and no handler turns
        ' the timer off.
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' This handler and each one after it runs the Button9 steps with its own page address.
    ''' Reordering a handler's steps changes what the window shows and where focus lands, as noted
    ''' on the Button9 handler.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_urle2.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_uril.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_urld.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_eme.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_sha1.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_crc32.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_md2.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_md4.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_md5.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' The handlers from here on write the password generator pages, using the same steps and the
    ''' same single window as the hash and URL pages above.
    ''' </summary>
    Private Sub Button19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_pass1g.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    Private Sub Button18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_pass2g.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_pass3g.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_pass4g.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_pass5g.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg1.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg2.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg3.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg4.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg5.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg6.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button27_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""

        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()

        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg7.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

End Class
