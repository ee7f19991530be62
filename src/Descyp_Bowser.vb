Public Class Descyp_Bowser

    ''' <summary>
    ''' The page buttons enable Timer2 once both boxes hold their addresses. The tick loads the
    ''' address of TextBox1, and the one of TextBox2 where there is one, else a blank page, so no
    ''' decode page of an earlier click stays beside the new page. It then stops the timer, so a
    ''' click loads its pages once.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        WebBrowser1.Navigate(TextBox1.Text)
        If TextBox2.Text <> "" Then
            WebBrowser2.Navigate(TextBox2.Text)
        Else
            WebBrowser2.Navigate("about:blank")
        End If
        Timer2.Enabled = False
    End Sub

End Class
