' Routes clicks from a block of buttons on the Crypo form to the Descyp_Bowser form. Each handler
' loads one or two fixed web addresses into that form's TextBox1 and TextBox2 and then enables its
' Timer2. Every handler runs the same steps in the same order: show the form, empty both boxes,
' select TextBox1 then TextBox2, write the addresses, and enable the timer. The handlers keep no
' state of their own and only write to Descyp_Bowser, so each click overwrites whatever an earlier
' click or the user left in those boxes. Most buttons fill TextBox1 alone and leave TextBox2
' empty, while Button47, Button46 and Button62 fill both boxes.
Partial Public Class Crypo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause wires this method to Button28's Click event. The sender and e arguments
    ''' are never read, so the handler behaves the same however the click is raised. Every click
    ''' works on the same Descyp_Bowser reference, so it reuses the same boxes and timer.
    ''' </summary>
    Private Sub Button28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Descyp_Bowser.Show()
        ' Both boxes are emptied before the += lines below, so each append yields exactly the new
        ' address. Without these two lines a second click would leave two addresses run together
        ' in TextBox1.
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        ' Selecting TextBox1 and then TextBox2 leaves TextBox2 as the last control selected on
        ' Descyp_Bowser. Swapping these two calls changes which box is selected when the handler
        ' returns.
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg8.php"
        ' Appending an empty string leaves TextBox2 blank, so this button hands the form a single
        ' address.
        Descyp_Bowser.TextBox2.Text += ""
        ' Timer2 is enabled only as the last step, once both boxes hold their new text. Nothing in
        ' this file turns it off again.
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' This handler repeats Button28's steps and differs only in the page number of the address.
    ''' Button28, Button29 and Button30 give pages 8, 9 and 10 of the first numbered series, in
    ''' order.
    ''' </summary>
    Private Sub Button29_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg9.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button30_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_ppg10.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Button39 opens page 1 of a second numbered series, and from here the button numbers run out
    ''' of step with the pages. Button37 gives page 2, Button36 page 3, Button38 page 4 and Button40
    ''' page 5, then Button35 down to Button31 give pages 6 to 10. Match a button to its page by the
    ''' address it writes, not by its name.
    ''' </summary>
    Private Sub Button39_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg1.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button37_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg2.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg3.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg4.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button40_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg5.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button35_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg6.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' To add another page button, copy one of these handlers and change only the Handles clause
    ''' and the address. The clearing, the selection order and enabling the timer last should stay
    ''' as they are.
    ''' </summary>
    Private Sub Button34_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg7.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button33_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg8.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button32_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg9.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button31_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg10.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' From Button41 to Button45 the button numbers climb with the pages again, giving pages 11 to
    ''' 15 of the second series.
    ''' </summary>
    Private Sub Button41_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg11.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button42_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg12.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button43_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg13.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button44_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg14.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button45_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_mppg15.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Button48 is the last handler that writes a single address. TextBox2 again receives an empty
    ''' append and stays blank.
    ''' </summary>
    Private Sub Button48_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_uascii.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Button47 is the first of three handlers that fill both boxes, giving Descyp_Bowser a pair of
    ''' addresses instead of one.
    ''' </summary>
    Private Sub Button47_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_tasciie.php"
        ' TextBox2 takes the companion address here. The two addresses differ only in the letter
        ' before the extension, e for TextBox1 and d for TextBox2.
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_tasciid.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button46_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_fasciie.php"
        ' Button46 uses the same pairing as Button47, with the e address in TextBox1 and the d
        ' address in TextBox2.
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_fasciid.php"
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button62_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.crypo.com/eng_aer256e.php"
        ' Button62 keeps that same order, so each box has the same role across all three paired
        ' handlers.
        Descyp_Bowser.TextBox2.Text += "http://www.crypo.com/eng_aer256d.php"
        ' As in every handler above, enabling Timer2 comes only after both boxes are written.
        Descyp_Bowser.Timer2.Enabled = True
    End Sub
End Class
