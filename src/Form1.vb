''' <summary>
''' Lists the bitmap resource names in the combo box on load, then shows the selected one in the
''' picture box by looking it up again by name through reflection.
''' </summary>
Public Class Form1

    Private Const PortraitFlags As Reflection.BindingFlags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each prop As Reflection.PropertyInfo In GetType(My.Resources.Resources).GetProperties(PortraitFlags)
            If prop.PropertyType Is GetType(Bitmap) Then ComboBox1.Items.Add(prop.Name)
        Next
        ' Setting index 0 raises SelectedIndexChanged, so the first bitmap appears at once.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        PictureBox1.Image = GetType(My.Resources.Resources).GetProperty(ComboBox1.SelectedItem, PortraitFlags).GetValue(Nothing, Nothing)
    End Sub
End Class
