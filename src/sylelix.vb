' Main launcher window with its own title-bar handling: pressing and dragging PictureBox3 moves
' the form, PictureBox9 hides it to the Barra1 notification icon, and PictureBox10 closes the
' Crypo and Descyp_Bowser forms and ends the program. The drag relies on the shared fields x and
' y, which the mouse-down handler must fill before mouse-move uses them. Ten buttons show the
' Crypo form, and six others show Descyp_Bowser, load one address into its TextBox1 and then
' enable its Timer2. PictureBox9 and PictureBox10 grow slightly while hovered, and a sound plays
' when the form loads.
Partial Class sylelix
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspañolSpanisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' x and y hold the cursor's offset from the form's top-left corner in screen pixels. Example:
    ''' form at (100,50) and a press at (130,60) give x=30 and y=10; the cursor later at (200,100)
    ''' puts the form at (170,90).
    ''' </summary>
    Private x, y As Integer
    ''' <summary>
    ''' newpoint is working storage for the drag and keeps no meaning between moves.
    ''' </summary>
    Private newpoint As System.Drawing.Point

    ''' <summary>
    ''' A left-button press on the title bar keeps the cursor's offset inside the form for the drag.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' MousePosition and Location are both screen coordinates for a top-level form, so the
            ' difference is the point grabbed inside the form.
            x = Windows.Forms.Control.MousePosition.X - Me.Location.X
            y = Windows.Forms.Control.MousePosition.Y - Me.Location.Y
        End If
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        ' e.Button here is the button held during the move, so the form follows the cursor only
        ' while the left button stays down.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Point is a value type, so changing newpoint's X and Y leaves the cursor alone; only
            ' the assignment to Location moves the window.
            newpoint = Windows.Forms.Control.MousePosition
            newpoint.X = newpoint.X - x
            newpoint.Y = newpoint.Y - y
            Me.Location = newpoint
        End If
    End Sub

    ''' <summary>
    ''' This brings back a form hidden by the PictureBox9 handler and also undoes a minimize.
    ''' </summary>
    Private Sub Barra1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Barra1.MouseDoubleClick
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal 'se montrer

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Hide keeps the form and its controls alive, which is why the double-click on Barra1 can
        ' show it again in the same state.
        Me.Hide()
        With Barra1
            .BalloonTipText = "Encrypt/Descrypt=V.[live]0.0.0.2"
            .ShowBalloonTip(0)
        End With
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' Hiding the notification icon before End stops the program keeps the icon from staying in
        ' the notification area.
        Barra1.Visible = False
        Crypo.Close()
        Descyp_Bowser.Close()
        End
    End Sub

    Private Sub PictureBox9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        ' The height check makes the growth happen once: a second enter while already 24 high
        ' changes nothing. The result is 55 by 24 with the image stretched to fill it.
        If PictureBox9.Height = 22 Then
            PictureBox9.Width = 50
            PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox9.Height = 24
            PictureBox9.Width = 55
        End If
    End Sub

    ''' <summary>
    ''' This undoes the MouseEnter handler only when the height is 24, giving back 50 by 22. Stretch
    ''' mode stays on.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        If PictureBox9.Height = 24 Then
            PictureBox9.Width = 55
            PictureBox9.Height = 22
            PictureBox9.Width = 50
        End If
    End Sub

    Private Sub PictureBox10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseEnter
        ' Same hover growth as PictureBox9, applied to the close button: 50 by 22 becomes 55 by 24
        ' only when the height is 22.
        If PictureBox10.Height = 22 Then
            PictureBox10.Width = 50
            PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox10.Height = 24
            PictureBox10.Width = 55
        End If
    End Sub

    Private Sub PictureBox10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        ' Mirrors the PictureBox9 leave handler; the size returns to 50 by 22 only from a height
        ' of 24, and stretch mode stays on.
        If PictureBox10.Height = 24 Then
            PictureBox10.Width = 55
            PictureBox10.Height = 22
            PictureBox10.Width = 50
        End If
    End Sub

    Private Sub sylelix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AudioPlayMode.Background returns at once, so the form finishes loading while the sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.sondDecrypt, AudioPlayMode.Background)
        'bruitage de la fenetre
    End Sub

    ''' <summary>
    ''' Buttons 1 through 10 share this one action. Calling Show on a form that is already visible
    ''' leaves it open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Crypo.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Crypo.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Crypo.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Crypo.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Crypo.Show()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Crypo.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Crypo.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Crypo.Show()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Crypo.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Crypo.Show()
    End Sub

    'BOUTONS PAGE WEB-DECRIPT

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Descyp_Bowser.Show()
        ' Both boxes are emptied first, so the += below leaves TextBox1 holding only the new
        ' address and TextBox2 empty.
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        ' The two Select calls run in order, so focus ends on TextBox2.
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.tareeinternet.com/scripts/unescape.html"
        Descyp_Bowser.TextBox2.Text += ""
        ' Timer2 is enabled last, after both boxes hold their new text.
        Descyp_Bowser.Timer2.Enabled = True
    End Sub


    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Same sequence as Button11, with a different address placed in TextBox1.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://www.fyneworks.com/encryption/RC4-Encryption/"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Same sequence as Button11: show, clear, select, set the address, then enable Timer2.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://webnet77.com/cgi-bin/helpers/blowfish.pl"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Same sequence as Button11, with its own address in TextBox1.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://th.atguy.com/mycode/xor_js_encryption/"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Same sequence as Button11, with its own address in TextBox1.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://tools.web-max.ca/encode_decode.php"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Same sequence as Button11, with its own address in TextBox1; Timer2 is again enabled
        ' only after the text is set.
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text += "http://md5.web-max.ca/"
        Descyp_Bowser.TextBox2.Text += ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

End Class
