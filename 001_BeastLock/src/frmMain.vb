Option Strict Off
Option Explicit On
''' <summary>
''' The password box: shows the backdrop and itself on top of it, and ends the lock when the
''' password set in Config is typed. Without config.bst there is no lock, only errorz.
''' </summary>
Friend Class frmMain
    Inherits System.Windows.Forms.Form
    Dim ini As String = My.Application.Info.DirectoryPath & "\config.bst"
    Dim locked As Boolean

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If FileExists(ini) = False Then
            errorz.RichTextBox1.Text = "Beast Lock was unable to load config.bst in " & My.Application.Info.DirectoryPath & ". Run Config to make one."
            errorz.Show()
            Exit Sub
        End If
        locked = True
        back.Show()
        ' Image.FromFile ignores MONO_IOMAP, so the skin is read through a FileStream.
        Dim box As String = Readini("skin", "box", ini)
        If FileExists(box) Then
            Using s As New System.IO.FileStream(box, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Me.BackgroundImage = New Bitmap(Image.FromStream(s))
            End Using
        End If
        PlaceBox()
        Me.ActiveControl = Text1
        If Readini("sound", "startupenabled", ini) = "1" Then My.Computer.Audio.Play(Readini("sound", "startup", ini))
    End Sub

    Private Sub frmMain_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Shown
        If locked = False Then
            Me.Hide()
        ElseIf Readini("fade", "Enabled", ini) = "1" Then
            Fade(Readini("fade", "Fadein", ini), Readini("fade", "FadeMethod", ini), True)
        End If
    End Sub

    ''' <summary>
    ''' pasloc 1 to 9 is the same 3x3 grid as back's loc over the virtual screen (1 top-left, 5
    ''' centre, 9 bottom-right); 10 centres the box on the primary screen.
    ''' </summary>
    Private Sub PlaceBox()
        Dim pasloc As Integer = Val(Readini("skin", "pasloc", ini))
        If pasloc = 10 Then
            Dim primary As Rectangle = Screen.PrimaryScreen.Bounds
            Me.Location = New Point(primary.X + (primary.Width - Me.Width) \ 2, primary.Y + (primary.Height - Me.Height) \ 2)
        ElseIf pasloc >= 1 And pasloc <= 9 Then
            Me.Location = New Point((back.VirtualScreenWidth - Me.Width) * ((pasloc - 1) Mod 3) \ 2, (back.VirtualScreenHeight - Me.Height) * ((pasloc - 1) \ 3) \ 2)
        End If
    End Sub

    ''' <summary>
    ''' Fades the forms that the method names in or out over time seconds, stepping opacity in a
    ''' hundred steps of time * 10 ms, as Config's FadeoutFunction does: in, from 0 up to each
    ''' form's opacity; out, down to 0.
    ''' </summary>
    Private Sub Fade(ByVal time As String, ByVal method As String, ByVal fadein As Boolean)
        Dim forms As New List(Of Form)
        If method = "Password Box" Or method = "Password Box & Background" Then forms.Add(Me)
        If method = "Background" Or method = "Password Box & Background" Then forms.Add(back)
        Dim steps As New List(Of Double)
        For Each f As Form In forms
            If fadein Then
                steps.Add(f.Opacity / 100)
                f.Opacity = 0
            Else
                steps.Add(-f.Opacity / 100)
            End If
        Next
        Dim fadefloat As Integer = CInt(Val(time) * 10)
        For a = 1 To 100
            For i = 0 To forms.Count - 1
                forms(i).Opacity += steps(i)
                forms(i).Refresh()
            Next
            Threading.Thread.Sleep(fadefloat)
        Next
    End Sub

    ''' <summary>
    ''' Enter compares the field with the stored password: the right one ends the lock, a wrong
    ''' one shows error_Renamed and clears the field.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        If eventArgs.KeyChar <> ControlChars.Cr Then Exit Sub
        eventArgs.Handled = True
        Dim pword As String = Readini("Pass", "Pword", ini)
        If Text1.Text = decrypt(pword) Then
            If Readini("sound", "correctenabled", ini) = "1" Then My.Computer.Audio.Play(Readini("sound", "correct", ini))
            If Readini("fade", "Enabled", ini) = "1" Then Fade(Readini("fade", "FadeOut", ini), Readini("fade", "FadeoutMethod", ini), False)
            ShowCursor(True)
            back.Close()
            Me.Close()
        Else
            error_Renamed.Show()
            Text1.Text = ""
            If Readini("sound", "enabled", ini) = "1" Then My.Computer.Audio.Play(Readini("sound", "file", ini))
        End If
    End Sub
End Class
