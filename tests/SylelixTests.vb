''' <summary>
''' What the main window does, through its handlers as their Handles clauses join them.
''' </summary>
<Collection("Forms")>
Public Class SylelixTests

    Private ReadOnly main As sylelix = Forms.sylelix

    Public Sub New()
        main.Show()
        ' Processes the messages queued by Show before a test starts.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub CrypoTabButtonOpensCrypo()
        ' Cleared so the next read of Forms.Crypo makes a new instance, which is visible only if
        ' the click showed it.
        Forms.Crypo = Nothing
        main.TabControl1.SelectedTab = main.TabPage1
        main.Button3.PerformClick()
        Assert.True(Forms.Crypo.Visible)
    End Sub

    <Fact>
    Public Sub OtrosTabButtonOpensItsPage()
        Forms.Descyp_Bowser = Nothing
        main.TabControl1.SelectedTab = main.TabPage2
        ' Lets the tab change settle before the second page's button is clicked.
        Application.DoEvents()
        main.Button25.PerformClick()
        Assert.True(Forms.Descyp_Bowser.Visible)
        Assert.Equal("http://webnet77.com/cgi-bin/helpers/blowfish.pl", Forms.Descyp_Bowser.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub MinimizePictureHidesToTheTrayAndTheIconsDoubleClickShowsAgain()
        ' PictureBox and the tray icon have no PerformClick, so their protected handlers are
        ' called through Raise.
        Raise(main.PictureBox9, "OnClick", EventArgs.Empty)
        Assert.False(main.Visible)
        Raise(main.Barra1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.True(main.Visible)
    End Sub

    ''' <summary>
    ''' The pictures start from their design size: under Mono the form's font scaling may change it.
    ''' </summary>
    <Fact>
    Public Sub CornerPicturesGrowUnderTheMouseAndShrinkAfter()
        For Each picture In {main.PictureBox9, main.PictureBox10}
            ' Reset each time so the exact sizes below do not depend on font scaling.
            picture.Size = New Drawing.Size(50, 22)
            Raise(picture, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(New Drawing.Size(55, 24), picture.Size)
            Raise(picture, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(New Drawing.Size(50, 22), picture.Size)
        Next
    End Sub

    <Fact>
    Public Sub DraggingTheTitleBarMovesTheWindowByTheMouseTravel()
        Dim start = main.Location
        ' The cursor moves from start plus 100,10 to start plus 130,50, a travel of 30,40, which
        ' the last check expects of the window.
        Cursor.Position = start + New Drawing.Size(100, 10)
        Raise(main.PictureBox3, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 9, 0))
        Cursor.Position = start + New Drawing.Size(130, 50)
        ' With no button held, the move must leave the window in place.
        Raise(main.PictureBox3, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 130, 49, 0))
        Assert.Equal(start, main.Location)
        Raise(main.PictureBox3, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 49, 0))
        Assert.Equal(start + New Drawing.Size(30, 40), main.Location)
    End Sub

End Class
