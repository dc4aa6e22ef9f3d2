' Windows Forms under Mono crashes when two test classes drive windows on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' The program's own start: the Main that the compiler writes for the startup form Form1.
    ' A Windows Forms Timer checks the window while Application.Run shows it, then closes it.
    <Fact>
    Public Sub StartShowsTheMainWindow()
        Dim checked = False
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim window = Application.OpenForms.OfType(Of Form1)().Single()
                                   Assert.Equal("Jur4s1c_Tr0ll", window.Text)
                                   Assert.Equal("INTRODUCE LA PALABRA MAGICA", window.Label1.Text)
                                   Assert.True(window.TextBox1.Visible)
                                   Assert.Equal("Hack the System", window.Button1.Text)
                                   Assert.Equal(Global.TorviLor.My.Resources.JP_Afiche.Size, window.PictureBox1.Image.Size)
                                   Assert.Equal(PictureBoxSizeMode.StretchImage, window.PictureBox1.SizeMode)
                                   window.Close()
                                   checked = True
                               End Sub
        timer.Start()
        Form1.Main()
        Assert.True(checked)
    End Sub

End Class

Public Class HackTheSystemTests

    ' Types the entry, clicks "Hack the System" and returns the text of the message box that the
    ' click shows, which a Windows Forms Timer started before the click closes. Mono's message box
    ' form keeps its text in the field msgbox_text.
    Private Shared Function Hack(window As Form1, entry As String) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       Dim box = Application.OpenForms.Cast(Of Form)().Single(Function(f) f IsNot window)
                                       Assert.Equal("Jur4s1c_Tr0ll", box.Text)
                                       message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                       box.Close()
                                   End Sub
            window.TextBox1.Text = entry
            timer.Start()
            window.Button1.PerformClick()
        End Using
        Return message
    End Function

    <Fact>
    Public Sub MagicWordLeavesTheStretchedBackgroundAlone()
        Using window As New Form1()
            window.Show()
            Assert.Equal("Has hackeado la base de datos! tenemos acceso a la seguridad del parque! ", Hack(window, "CORREQOAHHHPURASOCORAOOMDSJPT"))
            Assert.Equal(Global.TorviLor.My.Resources.JP.Size, window.BackgroundImage.Size)
            Assert.Equal(ImageLayout.Stretch, window.BackgroundImageLayout)
            Assert.All(window.Controls.Cast(Of Control)(), Sub(control) Assert.False(control.Visible))
        End Using
    End Sub

    ' A wrong word puts picture "200" in the picture box; a blank entry, the Jurassic Park one.
    <Theory>
    <InlineData("dinosaurio", "HA HA HAAAA you didn´t say the magic word!", "200")>
    <InlineData("", "Dont Be So troll ! ", "Jurassic-Park-Gifs-jurassic-park-28760581-500-276")>
    Public Sub OtherEntriesChangeThePicture(entry As String, message As String, picture As String)
        Using window As New Form1()
            window.Show()
            Assert.Equal(message, Hack(window, entry))
            Assert.Equal(Global.TorviLor.My.Resources.ResourceManager.GetObject(picture).Size, window.PictureBox1.Image.Size)
        End Using
    End Sub

End Class
