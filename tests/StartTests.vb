''' <summary>
''' The start: the application framework makes sylelix the main form, and its Load plays the start
''' sound.
''' </summary>
<Collection("Forms")>
Public Class StartTests

    Private Class Start
        Inherits Decrypter_Online_Version_Redusida_FOR_Calletia.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainFormShowsAndItsLoadPlaysTheStartSound()
        ' Mono's My.Computer.Audio keeps the player of the last sound it was given.
        Dim audio = Decrypter_Online_Version_Redusida_FOR_Calletia.My.MyProject.Computer.Audio
        Dim player = GetType(Microsoft.VisualBasic.Devices.Audio).GetField("m_Player", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        player.SetValue(audio, Nothing)
        Forms.sylelix = Nothing

        Dim main = New Start().CreateMainForm()
        main.Show()

        Assert.IsType(Of sylelix)(main)
        Assert.True(main.Visible)
        Assert.IsType(Of IO.UnmanagedMemoryStream)(CType(player.GetValue(audio), Media.SoundPlayer).Stream)
    End Sub

End Class
