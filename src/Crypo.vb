' Five click handlers each send a fixed page address to the separate Descyp_Bowser form, reached
' through its default instance. Every handler runs the same steps: show that form, clear both of
' its text boxes, write one address into TextBox1, leave TextBox2 empty, and enable that form's
' Timer2. The handlers differ only in the address string. They rely on Descyp_Bowser exposing
' TextBox1, TextBox2 and Timer2 as members this class can reach.
Partial Public Class Crypo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets procedures in this class attach to these controls' events with a
    ''' Handles clause, as the click handlers below do for their buttons.
    ''' </summary>
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Show on the default instance creates the form only when it does not already exist. Later
    ''' clicks reuse the same instance, so the reset that follows replaces whatever address an
    ''' earlier click left there.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        ' Only the last Select call keeps the focus, so after these two lines the caret rests in
        ' TextBox2, not TextBox1.
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        ' Appending to a box that was just cleared gives the same result as assigning. TextBox1
        ' therefore holds exactly this address, and TextBox2, which gets an empty string appended,
        ' stays empty.
        Descyp_Bowser.TextBox1.Text &= "http://www.crypo.com/eng_jse.php"
        Descyp_Bowser.TextBox2.Text &= ""
        ' Timer2 is enabled only after both boxes hold their final values, so anything it triggers
        ' reads the complete address. If the timer is already running, setting Enabled to True
        ' does not restart its interval.
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        ' The steps match Button1's handler except for this address. A change to the reset or
        ' timer steps has to be made the same way in all five handlers.
        Descyp_Bowser.TextBox1.Text &= "http://www.crypo.com/eng_jsce.php"
        Descyp_Bowser.TextBox2.Text &= ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text &= "http://www.crypo.com/eng_jhtm.php"
        Descyp_Bowser.TextBox2.Text &= ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text &= "http://www.crypo.com/eng_jhtme.php"
        Descyp_Bowser.TextBox2.Text &= ""
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

    Private Sub Button5_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Descyp_Bowser.Show()
        Descyp_Bowser.TextBox1.Text = ""
        Descyp_Bowser.TextBox2.Text = ""
        Descyp_Bowser.TextBox1.Select()
        Descyp_Bowser.TextBox2.Select()
        Descyp_Bowser.TextBox1.Text &= "http://www.crypo.com/eng_jhtmd.php"
        Descyp_Bowser.TextBox2.Text &= ""
        ' Starting the timer last matters here for the same reason as in Button1's handler: the
        ' address must already be in place when the timer acts on it.
        Descyp_Bowser.Timer2.Enabled = True
    End Sub

End Class
