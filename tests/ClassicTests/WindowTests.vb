Imports Xunit

Public Class WindowTests

    <Fact>
    Public Sub EachWindowOpensWithItsControlsAndImages()
        PointSettings(ClosedPort())
        Dim form = ShowMain()
        Assert.True(form.Visible)
        ' Each image check covers one picture the window loads as it opens; null means it opened
        ' without that picture.
        Assert.NotNull(form.Icon)
        Assert.NotNull(form.SettingsPictureBox1.Image)
        Assert.NotNull(form.ToolStripButton1.Image)
        Assert.NotNull(form.ConectLedBox3.Image)

        RaiseMouseUp(form.SettingsPictureBox1)
        ' Dialog is used through its default instance, which the mouse-up on the settings picture
        ' opens.
        Assert.True(Dialog.Visible)
        Assert.NotNull(Dialog.Classic1_GroupBox.BackgroundImage)
        Assert.Equal("127.0.0.1", Dialog.Classic1IP_TextBox.Text)
        Dialog.Cancel_Button.PerformClick()
        form.Close()

        Dim reader As New ModbusTestRead.TestReader()
        reader.Show()
        Assert.NotNull(reader.Icon)
        Assert.NotNull(reader.BackgroundImage)
        ' A new reader starts with register 4101 already in its start box.
        Assert.Equal("4101", reader.StartRegisterTextBox.Text)
        reader.Close()
    End Sub

End Class
