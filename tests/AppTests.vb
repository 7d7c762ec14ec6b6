''' <summary>
''' Checks that the resources expose 49 bitmap properties that each load, that the form lists them
''' all and changes the picture on selection, and that the built program keeps running under mono.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub EveryPortraitIsABitmapFromTheEmbeddedSet()
        Dim portraits = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(49, portraits.Count)
        For Each portrait In portraits
            Assert.IsType(Of Bitmap)(portrait.GetValue(Nothing, Nothing))
        Next
    End Sub

    <Fact>
    Public Sub WindowListsEveryPortraitAndShowsTheChosenOne()
        Using window As New Form1()
            window.Show()
            Assert.Equal(49, window.ComboBox1.Items.Count)
            Dim first = window.PictureBox1.Image
            Assert.IsType(Of Bitmap)(first)
            window.ComboBox1.SelectedIndex = 1
            Assert.IsType(Of Bitmap)(window.PictureBox1.Image)
            ' NotSame compares references, so a different Bitmap instance must be shown after the
            ' selection changes.
            Assert.NotSame(first, window.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe")
        Using app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' WaitForExit returns True only if the process exits within 5000 milliseconds.
            Assert.False(app.WaitForExit(5000), "the program ended at once")
            app.Kill()
        End Using
    End Sub
End Class
