Imports System.Windows.Forms
Imports System.IO

#Region "imports"
#End Region

Public Class Form3
#Region "Form"
#Region "Load"
    ''' <summary>
    ''' Explains that the config file could not be loaded and names the application folder it looked
    ''' in.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = "Beast Lock was Unaible to load Config.bst in " & My.Application.Info.DirectoryPath & " Beast Lock can rebuild your config.bst but it will require you to reset your password, and change your settings. If you know the location of Config.bst Please press 'Close Beast Config' "
    End Sub
#End Region
#Region "KeyAction"
#End Region
#Region "Command_Click"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        INIAccess.WriteINI("Pass", "Pword", "", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("tint", "tintr", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("tint", "tintg", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("tint", "tintb", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("OP", "OP", "255", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("OP", "OP1", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("OP", "OP2", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("OP", "vis", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        INIAccess.WriteINI("image", "enabled", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("image", "imgpath", "", My.Application.Info.DirectoryPath & "\Config.bst")
        ' These image tint keys are the same ones Form2's save button writes, so a rebuild resets
        ' that colour to black.
        INIAccess.WriteINI("image", "tintr", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("image", "tintg", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("image", "tintb", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        ' The skin path is stored as an absolute path built from the current application folder,
        ' so it points at wherever the program runs at rebuild time.
        INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\ui.jpg", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("skin", "loc", "5", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("skin", "pasloc", "5", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("skin", "fade", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        INIAccess.WriteINI("background", "enabled", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("CursorPOS", "x", "0", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("CursorPOS", "y", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        INIAccess.WriteINI("sound", "file", "", My.Application.Info.DirectoryPath & "\Config.bst")
        INIAccess.WriteINI("sound", "enabled", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        INIAccess.WriteINI("mouse", "enabled", "0", My.Application.Info.DirectoryPath & "\Config.bst")

        ' End stops the whole application right after this form closes, so nothing else keeps
        ' running after the rebuild.
        Me.Close()
        End
    End Sub
    ''' <summary>
    ''' Hides and closes this form and also closes Form1, leaving the config file untouched.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
        Form1.Close()
        Me.Close()
    End Sub
#End Region
#Region "-"
#End Region
#End Region
End Class
