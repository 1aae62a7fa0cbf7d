Imports Config
Imports Microsoft.Win32

''' <summary>
''' xUnit builds a new instance of this class for each test and calls Dispose after it. Forms are
''' reached through My.MyProject.Forms default instances, so once Dispose has closed and disposed
''' them, the next test's access builds fresh ones.
''' </summary>
Public Class ConfigTests
    Implements IDisposable

    ' Config's window as the program opens it, over a config.bst that holds only an empty password.
    Private Function Opened() As Form1
        ' Deleting first, whatever the case of the name, leaves a file holding only the Pass
        ' section once WriteINI has run. The form's Show therefore loads from a known state.
        NoConfig()
        WriteINI("Pass", "Pword", "", ConfigFile)
        Dim f As Form1 = Config.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Reads config.bst back from disk, so each assert checks what the form wrote rather than what
    ''' its controls show.
    ''' </summary>
    Private Function Ini(ByVal section As String, ByVal key As String) As String
        Return Readini(section, key, ConfigFile)
    End Function

    <Fact>
    Public Sub BackgroundSetWritesTintAndOpacity()
        Dim f As Form1 = Opened()
        ' A negative value in a channel box is expected to be put back to "0" as soon as it is
        ' typed, before Command1 is pressed.
        f.txt_R.Text = "-5"
        Assert.Equal("0", f.txt_R.Text)
        f.txt_R.Text = "12"
        f.txt_G.Text = "34"
        f.txt_B.Text = "56"
        ' The slider is expected to be stored in tenths: 7 becomes OP 0.7.
        f.Slider1.Value = 7
        ' Press first selects the tab page that holds Command1, so the click happens on a shown
        ' tab.
        Press(f.Command1)
        Assert.Equal("12", Ini("tint", "tintr"))
        Assert.Equal("34", Ini("tint", "tintg"))
        Assert.Equal("56", Ini("tint", "tintb"))
        Assert.Equal("0.7", Ini("OP", "OP"))
    End Sub

    <Fact>
    Public Sub LoadListsSkinsAndSoundsOrAsksToRebuild()
        Dim f As Form1 = Opened()
        ' The items are compared as whole arrays, so both their order and their count must match.
        Assert.Equal(New Object() {"(Default)", "ui.png"}, f.Combo1.Items.Cast(Of Object).ToArray())
        For Each c As ComboBox In {f.ComboBox4, f.ComboBox5, f.ComboBox6}
            Assert.Equal(New Object() {"silence.wav"}, c.Items.Cast(Of Object).ToArray())
        Next
        ' With a config present, no Form3 is open. After CloseAll disposes this Form1, the next
        ' access builds a new one, and its load with no file is expected to show Form3.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is Form3)
        CloseAll()
        NoConfig()
        Config.My.MyProject.Forms.Form1.Show()
        Assert.True(Config.My.MyProject.Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub ApplyWritesEveryChoiceAndWarnsWithoutPosition()
        Dim f As Form1 = Opened()
        f.Option9.Checked = True
        f.Option11.Checked = True
        f.Text2.Text = "/pics/a.png"
        f.Combo1.Text = "(Default)"
        ' Deleting the file after the options are set means the asserts below see only what
        ' Button7 writes. They do not see what Opened or the option handlers wrote.
        NoConfig()
        ' An empty list means Apply raised no message box.
        Assert.Empty(Answering(Sub() Press(f.Button7)))
        Assert.Equal("9", Ini("skin", "loc"))
        Assert.Equal("1", Ini("image", "enabled"))
        Assert.Equal("/pics/a.png", Ini("image", "imgpath"))
        ' Choosing (Default) is expected to store ui.png under the program folder's gui folder,
        ' joined with a backslash.
        Assert.Equal(Folder & "\gui\ui.png", Ini("skin", "box"))

        ' With no position chosen, Apply is expected to warn. It still writes the new image path,
        ' and loc keeps the 9 from the first Apply.
        f.Option9.Checked = False
        f.Text2.Text = "/pics/b.png"
        Assert.Equal({"ERROR: Please select a position for Locked! box."}, Answering(Sub() Press(f.Button7)))
        Assert.Equal("9", Ini("skin", "loc"))
        Assert.Equal("/pics/b.png", Ini("image", "imgpath"))
    End Sub

    <Fact>
    Public Sub OkClosesOnlyWhenNothingIsMissing()
        Dim f As Form1 = Opened()
        f.Option5.Checked = True
        ' With the skin box not yet on a listed skin, OK is expected to warn and leave the form
        ' open.
        Assert.Equal({"Please Select a Valid skin"}, Answering(Sub() Press(f.Button8)))
        Assert.True(f.Visible)
        f.Combo1.Text = "ui.png"
        Assert.Empty(Answering(Sub() Press(f.Button8)))
        ' IsDisposed is checked rather than Visible, because closing a shown form disposes it.
        Assert.True(f.IsDisposed)
        Assert.Equal(Folder & "\gui\ui.png", Ini("skin", "box"))
    End Sub

    <Fact>
    Public Sub ChangePasswordNeedsTheOldOne()
        Dim f As Form1 = Opened()
        Dim old As String = "old"
        ' The password is replaced after the form has loaded, so the test relies on Button2
        ' reading config.bst when it is pressed.
        WriteINI("Pass", "Pword", encrypt(old), ConfigFile)
        f.TextBox3.Text = "bad"
        f.TextBox1.Text = "new"
        f.TextBox2.Text = "new"
        Assert.Equal({"The old password is incorrect."}, Answering(Sub() Press(f.Button2)))
        ' A wrong old password must leave the stored value alone. Decrypting it gives back "old".
        Assert.Equal("old", decrypt(Ini("Pass", "Pword")))

        f.TextBox3.Text = "old"
        Assert.Empty(Answering(Sub() Press(f.Button2)))
        Assert.Equal("new", decrypt(Ini("Pass", "Pword")))
        ' Joining the three boxes checks in one assert that every box was cleared.
        Assert.Equal("", f.TextBox1.Text & f.TextBox2.Text & f.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub PositionOptionsWriteLocAndPasloc()
        Dim f As Form1 = Opened()
        ' Each option writes at once, with no Apply. The asserts expect Option3 to give loc 3,
        ' Option13 pasloc 8, Option21 pasloc 10 and Option16 pasloc 5. Each new choice unchecks
        ' the one before.
        f.Option3.Checked = True
        Assert.Equal("3", Ini("skin", "loc"))
        f.Option13.Checked = True
        Assert.Equal("8", Ini("skin", "pasloc"))
        f.Option21.Checked = True
        Assert.Equal("10", Ini("skin", "pasloc"))
        Assert.False(f.Option13.Checked)
        f.Option16.Checked = True
        Assert.Equal("5", Ini("skin", "pasloc"))
        Assert.False(f.Option21.Checked)
    End Sub

    <Fact>
    Public Sub Op2PacksBothBoxes()
        Dim f As Form1 = Opened()
        ' OP2 depends on both boxes, not only the one just changed: Check1 alone gives 2, both
        ' give 1, Check2 alone gives 3 and neither gives 0.
        f.Check1.Checked = True
        Assert.Equal("2", Ini("OP", "OP2"))
        f.Check2.Checked = True
        Assert.Equal("1", Ini("OP", "OP2"))
        f.Check1.Checked = False
        Assert.Equal("3", Ini("OP", "OP2"))
        f.Check2.Checked = False
        Assert.Equal("0", Ini("OP", "OP2"))
    End Sub

    <Fact>
    Public Sub ColourPickerOkWritesImageTints()
        Opened()
        ' The picker writes the tint keys of the image section, not the tint section that Form1's
        ' Command1 writes. Pressing its OK is expected to hide it.
        Dim picker As Form2 = Config.My.MyProject.Forms.Form2
        picker.Show()
        picker.txt_R.Text = "1"
        picker.txt_G.Text = "2"
        picker.txt_B.Text = "3"
        Press(picker.Command1)
        Assert.Equal("1,2,3", Ini("image", "tintr") & "," & Ini("image", "tintg") & "," & Ini("image", "tintb"))
        Assert.False(picker.Visible)
    End Sub

    <Fact>
    Public Sub RebuildWritesTheDefaultsAndEnds()
        ' The child process must start with no file, so that it takes the rebuild path.
        NoConfig()
        ' Form3's rebuild ends the program, so it runs in a process of its own (Program.vb).
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(Helpers).Assembly.Location & """ rebuild") With {.UseShellExecute = False})
        ' The child must exit with code 0. File.Exists then checks the exact name Config.bst.
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "Config.bst")))
        Assert.Equal("", Ini("Pass", "Pword"))
        Assert.Equal("5", Ini("skin", "pasloc"))
        Assert.Equal("0", Ini("image", "enabled"))
        Assert.Equal("0", Ini("OP", "OP2"))
    End Sub

    <Fact>
    Public Sub ServiceBoxWritesRunValueOnlyWhereTheKeyIs()
        Const run As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
        Dim f As Form1 = Opened()
        ' Passing False means no error if the key is already gone. Without the Run key, the write
        ' is expected to fail, report it and uncheck the box.
        Registry.LocalMachine.DeleteSubKeyTree(run, False)
        Dim said As List(Of String) = Answering(Sub() f.CheckBox5.Checked = True)
        Assert.Contains("There was an error writing data to the registry, please restart Config.exe", said)
        Assert.False(f.CheckBox5.Checked)

        ' The key is created and its handle closed at once. The Finally removes it again, so later
        ' tests start without it.
        Registry.LocalMachine.CreateSubKey(run).Close()
        Try
            Assert.Empty(Answering(Sub() f.CheckBox5.Checked = True))
            Assert.Equal(Folder & "\Beast Lock Service.exe", Registry.LocalMachine.OpenSubKey(run).GetValue("Beast Lock Service"))
            ' CheckBox4 is expected to become usable only once the Run value is in place.
            Assert.True(f.CheckBox4.Enabled)
        Finally
            Registry.LocalMachine.DeleteSubKeyTree(run, False)
        End Try
    End Sub

    <Fact>
    Public Sub FadesBringThePreviewsToTheirTargets()
        Dim f As Form1 = Opened()
        Dim front As TestFront = Config.My.MyProject.Forms.TestFront
        Dim back As TestBack = Config.My.MyProject.Forms.TestBack
        front.Opacity = 0
        back.Opacity = 0
        ' Opacity is asserted right after each call, so the fade must be finished when the call
        ' returns. The third argument bounds the front form's result in the first call; the back
        ' form is untouched until the second call.
        f.FadeinFunction("0", 3, 0.5, 1)
        Assert.Equal(0.5, front.Opacity, 2)
        Assert.Equal(0.0, back.Opacity, 2)
        f.FadeinFunction("0", 2, 1, 1)
        Assert.Equal(1.0, front.Opacity, 2)
        Assert.Equal(1.0, back.Opacity, 2)
        front.Opacity = 0.6
        back.Opacity = 0.8
        ' The last two arguments equal the opacities set just above.
        f.FadeoutFunction("0", 2, 0, 0, 0.6, 0.8)
        Assert.Equal(0.0, front.Opacity, 2)
        Assert.Equal(0.0, back.Opacity, 2)
    End Sub

    ''' <summary>
    ''' Closes whatever the test left open, including forms raised indirectly, such as the picker or
    ''' Form3.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
