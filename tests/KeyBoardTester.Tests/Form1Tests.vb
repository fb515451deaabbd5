' Form1's loads ask the web time: these tests run with the time server up and http_proxy set.
Public Class Form1Tests

    <Fact>
    Sub TheProgramClosesAfterItsSplashScreenOnceTheLicenceDateHasPassed()
        ' Each run gets an empty folder of its own, so neither file checked at the end can be left
        ' over from another test.
        Dim folder = NewWorkingFolder()
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KeyBoardTester.exe")
        Using started = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {
                .WorkingDirectory = folder, .UseShellExecute = False})
            ' A program still running after 60000 ms is killed so that it does not outlive the
            ' test, and the assertion then fails.
            Dim ended = started.WaitForExit(60000)
            If Not ended Then started.Kill()
            Assert.True(ended)
        End Using
        Assert.False(File.Exists(Path.Combine(folder, "msgFile.bin")))
        Assert.False(File.Exists(Path.Combine(folder, "pageFileL.pg")))
    End Sub

    <Fact>
    Sub GetDateTimeGivesTheWebTimeAsLocalTime()
        Dim webTime = Form1.GetDateTime()
        Assert.Equal(DateTimeKind.Local, webTime.Kind)
        Assert.InRange(webTime, Date.Now.AddMinutes(-1), Date.Now.AddMinutes(1))
    End Sub

    <Fact>
    Sub ChoosingAKeyboardListsItsDetails()
        Dim devices = Path.Combine(NewWorkingFolder(), "devices")
        File.WriteAllText(devices, "N: Name=""AT Translated Set 2 keyboard""
S: Sysfs=/devices/platform/i8042/serio0/input/input0
H: Handlers=sysrq kbd event0 leds
B: KEY=402000000 3803078f800d001 feffffdfffefffff fffffffffffffffe

N: Name=""Power Button""
S: Sysfs=/devices/LNXSYSTM:00/LNXPWRBN:00/input/input1
H: Handlers=kbd event1
B: KEY=10000000000000 0

N: Name=""USB Keypad""
S: Sysfs=/devices/pci0000:00/usb1/1-1/input/input2
H: Handlers=sysrq kbd leds event2
B: KEY=180001f f800000040000000
")
        Environment.SetEnvironmentVariable("INPUT_DEVICES", devices)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using main As New Form1()
            main.selDevice.Items.AddRange({"AT Translated Set 2 keyboard", "USB Keypad"})
            ' Setting SelectedIndex raises SelectedIndexChanged as a user's choice would; the PNP
            ' id expected is the USB Keypad's Sysfs path.
            main.selDevice.SelectedIndex = 1
            Assert.Equal({"Device Type:  USB Keypad",
                          "Language layout: English_United_States",
                          "KeyBoard Keys: 13-key",
                          "Number Of Funtion Keys: 12",
                          "PNP Device Id: /devices/pci0000:00/usb1/1-1/input/input2",
                          "Keyboard controller install status: OK"},
                         main.KeyboardDetailLV.Items.Cast(Of ListViewItem).Select(Function(line) line.Text))
        End Using
    End Sub

    <Fact>
    Sub GetLayoutNamesAKnownIdAndGivesDefaultForAnUnknownOne()
        Using main As New Form1()
            Assert.Equal("English_United_States", main.getLayout("00000409"))
            Assert.Equal("Default", main.getLayout("0000047F"))
            ' Ids whose labels have letters, leading zeros or slips in other forms than X2 writes.
            Assert.Equal({"French_Standard", "English_Australian", "Icelandic", "English_South_Africa"},
                         {"0000040C", "00000C09", "0000040F", "00001C09"}.Select(Function(id) main.getLayout(id)))
            ' An empty id is expected to fail with InvalidCastException rather than give Default.
            Assert.Throws(Of InvalidCastException)(Function() main.getLayout(""))
        End Using
    End Sub

    <Fact>
    Sub EachTestButtonOpensItsScreenAndHidesForm1()
        NewWorkingFolder()
        File.WriteAllBytes("msgFile.bin", {})
        File.WriteAllBytes("pageFileL.pg", {})
        Dim main = Forms.Form1
        ' Each Click goes through OnClick, so the handlers run without real input.
        Raise(main.KeyboardTestButton, "Click", EventArgs.Empty)
        Assert.True(Forms.KBD_Default.Visible)
        Raise(main.MouseTestButton, "Click", EventArgs.Empty)
        Assert.True(Forms.Mouse_Default.Visible)
        Raise(main.TouchTestButton, "Click", EventArgs.Empty)
        Assert.True(Forms.Touch_default.Visible)
        Assert.False(main.Visible)
        ' Assigning Nothing to a default instance disposes it, so the next access builds a fresh
        ' form.
        Forms.KBD_Default = Nothing
        Forms.Mouse_Default = Nothing
        Forms.Touch_default = Nothing
        Forms.Form1 = Nothing
    End Sub

End Class
