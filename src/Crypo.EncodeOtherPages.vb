' Handlers on the Crypo form open the Descyp_Bowser form on a fixed web page address, one address
' per button. Every handler runs the same steps in the same order: show the form, empty both of
' its text boxes, select each box, write the address into TextBox1, leave TextBox2 empty, and
' enable Timer2. All buttons act on the same Descyp_Bowser object, so each click overwrites the
' address left by the previous one. Timer2 is switched on last, after TextBox1 already holds the
' new address; what the form then does with that address is decided by its own timer handler.
Partial Public Class Crypo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Show comes first, so Descyp_Bowser is on screen before its boxes change. If it is already
    ''' open, the same window is reused.
    ''' </summary>
    Private Sub Button70_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Descyp_Bowser.Show()
        ' Both boxes are emptied before anything is appended, so the text left by an earlier click
        ' cannot carry over. For example, after a previous click TextBox1 still holds that
        ' address, and the append below would otherwise join the two addresses into one string.
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        ' TextBox2 is selected after TextBox1, so it ends up with the focus.
        Descyp_Bowser.TextBox2.Select()
        ' Because TextBox1 was cleared above, the append leaves it holding exactly this address
        ' and nothing else.
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_hazz15c.php"
        ' Appending an empty string leaves TextBox2 empty, as set a few lines above.
        Descyp_Bowser.TextBox2.Text += ""
        ' Enabling the timer is the step that hands control to Descyp_Bowser after both boxes are
        ' set.
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Same steps as Button70_Click_1. Only the address written into TextBox1 differs.
    ''' </summary>
    Private Sub Button69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_megan35c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps again. Focus still ends on TextBox2, and TextBox2 is still empty.
    ''' </summary>
    Private Sub Button68_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_okto3p.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button67_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_tigo3fxc.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Every handler enables Timer2 on each click. Clicking twice sets the timer to enabled again
    ''' without changing its state.
    ''' </summary>
    Private Sub Button66_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_tripo5c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button65_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_zara128p.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button64_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_zong22c.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same show, clear, select, set-address and enable-timer order as the handlers above. The
    ''' address differs.
    ''' </summary>
    Private Sub Button82_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_des.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button81_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ripemd.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps with another fixed address. A click replaces whatever address the previous button
    ''' left in TextBox1.
    ''' </summary>
    Private Sub Button80_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_caesar.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button83_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_rc4.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Last handler in this set. It follows the identical sequence, and only its address string
    ''' differs.
    ''' </summary>
    Private Sub Button79_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_reverser.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub
End Class
