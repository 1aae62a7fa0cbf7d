' Lets the user change settings kept in config.bst in the application folder, through the
' INIAccess WriteINI and Readini calls. On load it offers to rebuild a missing config file and
' fills the skin list and the three sound lists from the gui and sound folders beside the program.
' The skin button and the password button each build the config path again from the application
' directory, so they share no state beyond that file. Paths mix "\" and "/" separators; on Windows
' both name the same file. Passwords are compared in decrypted form and written back encrypted,
' under section Pass and key Pword.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Picture2 As System.Windows.Forms.Panel
    Public WithEvents Option20 As System.Windows.Forms.RadioButton
    Public WithEvents Option19 As System.Windows.Forms.RadioButton
    Public WithEvents Option18 As System.Windows.Forms.RadioButton
    Public WithEvents Option17 As System.Windows.Forms.RadioButton
    Public WithEvents Option16 As System.Windows.Forms.RadioButton
    Public WithEvents Option15 As System.Windows.Forms.RadioButton
    Public WithEvents Option14 As System.Windows.Forms.RadioButton
    Public WithEvents Option13 As System.Windows.Forms.RadioButton
    Public WithEvents Option12 As System.Windows.Forms.RadioButton
    Public WithEvents Option21 As System.Windows.Forms.RadioButton
    Public WithEvents Check2 As System.Windows.Forms.CheckBox
    Public WithEvents Option11 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txt_B As System.Windows.Forms.TextBox
    Public WithEvents txt_G As System.Windows.Forms.TextBox
    Public WithEvents txt_R As System.Windows.Forms.TextBox
    Public WithEvents pic_Colour As System.Windows.Forms.PictureBox
    Friend WithEvents sld_Control3 As System.Windows.Forms.TrackBar
    Friend WithEvents sld_Control2 As System.Windows.Forms.TrackBar
    Friend WithEvents Slider1 As System.Windows.Forms.TrackBar
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option8 As System.Windows.Forms.RadioButton
    Public WithEvents Option7 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command8 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents dlgOpenImg As System.Windows.Forms.OpenFileDialog
    Public WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' Without config.bst, Form3 offers to rebuild it. The skin list is "(Default)" and the files
    ''' in gui\; the three sound lists are the files in sound\.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form3.Show is modeless, so Load goes on straight away and the lists are filled whether
        ' or not the user rebuilds the file.
        If FileExists(My.Application.Info.DirectoryPath & "\config.bst") = False Then
            Form3.Show()
        End If
        Combo1.Items.Add("(Default)")
        ' Only file names are kept, so Button3 has to rebuild the full path. If the gui folder is
        ' missing, GetFiles throws and the rest of Load, including the sound lists, does not run.
        For Each f As String In System.IO.Directory.GetFiles(My.Application.Info.DirectoryPath & "/gui")
            Combo1.Items.Add(System.IO.Path.GetFileName(f))
        Next
        ' Each sound file is added to all three lists in one pass, so the lists hold the same
        ' entries in the same order.
        For Each f As String In System.IO.Directory.GetFiles(My.Application.Info.DirectoryPath & "/sound")
            ComboBox4.Items.Add(System.IO.Path.GetFileName(f))
            ComboBox5.Items.Add(System.IO.Path.GetFileName(f))
            ComboBox6.Items.Add(System.IO.Path.GetFileName(f))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing this form writes nothing; only the two save buttons change config.bst.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves only the skin, by the same rule as Button7_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Combo1.Text = "(Default)" Then
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\ui.png", My.Application.Info.DirectoryPath & "/config.bst")
        ElseIf Combo1.Text = "" Then
            ' Empty text shows the message and leaves config.bst untouched.
            MsgBox("Please Select a Valid skin")
        Else
            ' Whatever text the combo holds is appended as is, so the stored path is only as valid
            ' as that entry.
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\" & Combo1.Text, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Stores the new password (TextBox1, confirmed in TextBox2) when the old one (TextBox3) is
    ''' right, and clears the three boxes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' encrypt and decrypt change their ByRef argument, so each is handed a copy.
        Dim pword As String = INIAccess.Readini("Pass", "Pword", My.Application.Info.DirectoryPath & "/config.bst")
        Dim newpass As String = TextBox1.Text
        ' The old password is checked before the confirmation. On either failure nothing is
        ' written and all three boxes keep their text, so the user can correct them.
        If TextBox3.Text <> decrypt(pword) Then
            MsgBox("The old password is incorrect.")
        ElseIf TextBox1.Text <> TextBox2.Text Then
            MsgBox("The new password and its confirmation do not match.")
        Else
            ' The write happens only after both checks pass. The boxes are cleared only after it,
            ' so a failed check never wipes what the user typed.
            INIAccess.WriteINI("Pass", "Pword", encrypt(newpass), My.Application.Info.DirectoryPath & "/config.bst")
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
        End If
    End Sub
End Class
