Imports BeastLock

''' <summary>
''' As in ConfigTests, Dispose closes every form, so each test's My.Forms access builds new frmMain,
''' back and error forms.
''' </summary>
Public Class LockTests
    Implements IDisposable

    ' A config.bst as Config leaves it: a plain tint backdrop, and a password when one is given.
    Private Sub Lock(ByVal password As String, Optional ByVal pasloc As String = "5")
        ' Only the keys the lock reads are written: the password, a black tint, image off and the
        ' password box position.
        NoConfig()
        ' An empty password is stored as an empty string, not as its encrypted form.
        ' EmptyStoredPasswordOpensToAnEmptyField relies on this.
        WriteINI("Pass", "Pword", If(password = "", "", encrypt(password)), ConfigFile)
        WriteINI("tint", "tintr", "0", ConfigFile)
        WriteINI("tint", "tintg", "0", ConfigFile)
        WriteINI("tint", "tintb", "0", ConfigFile)
        WriteINI("image", "enabled", "0", ConfigFile)
        WriteINI("skin", "pasloc", pasloc, ConfigFile)
    End Sub

    <Fact>
    Public Sub RightPasswordEndsTheLock()
        Lock("beast")
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        ' Showing frmMain is expected to bring up the back form as well, since back is never shown
        ' here.
        Dim b As back = BeastLock.My.MyProject.Forms.back
        Assert.True(b.Visible)
        f.Text1.Text = "beast"
        ' Control.OnKeyPress is protected, so reflection raises the key press with Enter (13). A
        ' right password is expected to dispose both forms.
        PressEnter(f.Text1)
        Assert.True(f.IsDisposed)
        Assert.True(b.IsDisposed)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsErrorAndKeepsTheLock()
        Lock("beast")
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        f.Text1.Text = "cat"
        PressEnter(f.Text1)
        Assert.True(BeastLock.My.MyProject.Forms.error_Renamed.Visible)
        Assert.True(f.Visible)
        ' A wrong password is expected to clear the box for the next try.
        Assert.Equal("", f.Text1.Text)
    End Sub

    <Fact>
    Public Sub EmptyStoredPasswordOpensToAnEmptyField()
        Lock("")
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        ' Enter on an empty box matches the empty stored password.
        PressEnter(f.Text1)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub MissingConfigShowsErrorzAndNoLock()
        NoConfig()
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        ' DoEvents lets work queued during Show run before the error form is checked. No back form
        ' may have been created.
        Application.DoEvents()
        Dim e As errorz = BeastLock.My.MyProject.Forms.errorz
        Assert.True(e.Visible)
        Assert.Contains(Folder, e.RichTextBox1.Text)
        Assert.False(f.Visible)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is back)
    End Sub

    ''' <summary>
    ''' Builds on Lock. This path uses "/" rather than the backslash that Config writes.
    ''' </summary>
    Private Sub ImageAtLoc9()
        Lock("beast")
        WriteINI("image", "enabled", "1", ConfigFile)
        WriteINI("image", "imgpath", Folder & "/gui/ui.png", ConfigFile)
        WriteINI("image", "tintr", "0", ConfigFile)
        WriteINI("image", "tintg", "0", ConfigFile)
        WriteINI("image", "tintb", "0", ConfigFile)
        WriteINI("skin", "loc", "9", ConfigFile)
    End Sub

    <Fact>
    Public Sub BackPlacesTheImageAtLoc9()
        ImageAtLoc9()
        Dim b As back = BeastLock.My.MyProject.Forms.back
        b.Show()
        Dim screen As Rectangle = SystemInformation.VirtualScreen
        Assert.True(b.newimage.Visible)
        ' The 32 x 32 picture's top-left corner, where the box draws it, is 32 px from each edge.
        Assert.Equal(New Point(screen.Width - 32, screen.Height - 32), b.newimage.Location)
        ' The back form must cover the whole virtual screen.
        Assert.Equal(screen.Size, b.Size)
    End Sub

    <Fact>
    Public Sub BackFitsTheScreenAt120Dpi()
        ImageAtLoc9()
        ' The DPI is read once a process, so back runs in one of its own (Program.vb), at 120.
        IO.File.WriteAllText(IO.Path.Combine(Folder, "dpi120"), "Xft.dpi: 120" & vbLf)
        Dim s As New ProcessStartInfo("mono", """" & GetType(Helpers).Assembly.Location & """ back") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        s.EnvironmentVariables("XENVIRONMENT") = IO.Path.Combine(Folder, "dpi120")
        Dim p As Process = Process.Start(s)
        ' Standard output is read to the end before WaitForExit, so a full pipe cannot stall the
        ' child. The child's bounds and image position must match the ones at normal DPI.
        Dim said As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Dim screen As Size = SystemInformation.VirtualScreen.Size
        Assert.Equal(New Rectangle(Point.Empty, screen).ToString() & " " & New Point(screen.Width - 32, screen.Height - 32).ToString(), said.Trim())
    End Sub

    <Fact>
    Public Sub PasswordBoxSitsAtPasloc6()
        Lock("beast", "6")
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        Dim screen As Rectangle = SystemInformation.VirtualScreen
        ' pasloc 6 is expected to put the box at the right edge, centred vertically. Integer
        ' division matches whole pixels.
        Assert.Equal(New Point(screen.Width - f.Width, (screen.Height - f.Height) \ 2), f.Location)
    End Sub

    <Fact>
    Public Sub FadeInBringsBothFormsBackToTheirOpacity()
        Lock("beast")
        WriteINI("OP", "OP2", "0", ConfigFile)
        WriteINI("fade", "Enabled", "1", ConfigFile)
        WriteINI("fade", "Fadein", "0", ConfigFile)
        ' With these fade settings, frmMain is expected to reach full opacity and back 0.1 once
        ' queued work has run.
        WriteINI("fade", "FadeMethod", "Password Box & Background", ConfigFile)
        Dim f As frmMain = BeastLock.My.MyProject.Forms.frmMain
        f.Show()
        Application.DoEvents()
        Assert.Equal(1.0, f.Opacity, 2)
        Assert.Equal(0.1, BeastLock.My.MyProject.Forms.back.Opacity, 2)
    End Sub

    ''' <summary>
    ''' Runs after each test, so a lock form left open cannot leak into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
