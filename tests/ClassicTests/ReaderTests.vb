Imports System.Diagnostics
Imports Xunit

Public Class ReaderTests

    <Fact>
    Public Sub InputStatusPrintsTheEightInputs()
        ' Inputs 16, 18 and 23 are set and show as DI[0], DI[2] and DI[7], so DI[n] reports input
        ' 16 + n.
        Dim device = StartDevice({"input 16 1", "input 18 1", "input 23 1"}, 504)
        ' The path is quoted so a base directory with spaces stays one argument to mono.
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "input_status.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using program = Process.Start(start)
            ' This sends the Enter the program waits for after its prompt; without it ReadToEnd
            ' would block.
            program.StandardInput.WriteLine()
            Dim output = program.StandardOutput.ReadToEnd()
            program.WaitForExit()
            ' The device is stopped before the assertion so a failed comparison does not leave it
            ' running.
            device.Stop()
            Assert.Equal("DI[0] = True|DI[1] = False|DI[2] = True|DI[3] = False|DI[4] = False|DI[5] = False|DI[6] = False|DI[7] = True|Press enter to exit....|",
                         output.Replace(Environment.NewLine, "|"))
        End Using
    End Sub

    <Fact>
    Public Sub TestReaderShowsTheRegistersAndClearsNonNumericBoxes()
        Dim device = StartDevice(PollRegisters)
        Dim reader As New ModbusTestRead.TestReader()
        reader.Show()
        reader.TextBox1.Text = "127.0.0.1"
        reader.TextBox2.Text = ""
        reader.TextBox2.Text = device.Port.ToString()
        reader.StartRegisterTextBox.Text = "4115"
        reader.NumOfRegisterTextBox.Text = "3"
        reader.StartButton1.PerformClick()
        Assert.Equal("532", reader.Data1TextBox.Text)
        Assert.Equal("987", reader.Data2TextBox.Text)
        Assert.Equal("125", reader.Data3TextBox.Text)
        ' Only three registers were asked for, so the fourth box stays empty.
        Assert.Equal("", reader.Data4TextBox.Text)
        ' Each register splits into high | low byte: 532 = 2*256 + 20, 987 = 3*256 + 219, 125 =
        ' 0*256 + 125; hex and binary show the same words.
        Assert.Equal("2 | 20   -   3 | 219   -   0 | 125", reader.DecTextBox.Text)
        Assert.Equal("02 | 14   -   03 | DB   -   00 | 7D", reader.HexTextBox.Text)
        Assert.Equal("0000001000010100   -   0000001111011011   -   0000000001111101", reader.BinTextBox.Text)

        reader.StartRegisterTextBox.Text = "41a"
        reader.NumOfRegisterTextBox.Text = "x"
        ' Each box clears itself as soon as its text stops being numeric.
        Assert.Equal("", reader.StartRegisterTextBox.Text)
        Assert.Equal("", reader.NumOfRegisterTextBox.Text)
        ' Read with the boxes empty only tells why.
        Assert.Equal(1, CloseMessageBoxes(AddressOf reader.StartButton1.PerformClick))
        ' The first read's value is still there, so the refused click changed nothing.
        Assert.Equal("532", reader.Data1TextBox.Text)
        reader.Close()
        device.Stop()
    End Sub

End Class
