' Saves the settings shown on this form into the INI-style file config.bst in the application
' folder, passing each value to INIAccess.WriteINI as a section, key and value. The two save
' buttons write the same full set of keys in the same order: opacity, startup and correct sounds,
' tint, position from nine options, image, fade settings, skin and the main sound file. Only the
' Button8 handler tallies validation errors, and it closes the form when there are none. The
' Button7 handler writes and warns but leaves the form open. Check boxes and three smaller buttons
' each write a single key at once, so those keys change without any save button.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on the handlers below attach to these controls'
    ''' events, and assigning a different control to one of them moves its handlers with it.
    ''' </summary>
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Writes every setting but never closes the form and keeps no error state, so a missing
    ''' position, image path or skin only shows a message while the other keys are still saved. Keys
    ''' are written one at a time in the order below, so a failure partway leaves the earlier ones
    ''' in the file.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The opacity value is built by joining text, not by arithmetic: a slider value of 75
        ' gives "0.75" and a value of 5 gives "0.5".
        INIAccess.WriteINI("OP", "OP", "0." & Slider1.Value, My.Application.Info.DirectoryPath & "/config.bst")
        ' SelectedItem is Nothing when no item is chosen, and VB compares Nothing as equal to ""
        ' here, so an empty selection skips the write and leaves the previous startup key in the
        ' file.
        If ComboBox6.SelectedItem = "" Then
        Else
            ' The stored value is a full path built from the application folder, the sound
            ' subfolder and the selected item's text, not the bare item name.
            INIAccess.WriteINI("sound", "startup", My.Application.Info.DirectoryPath & "\sound\" & ComboBox6.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        If ComboBox5.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "correct", My.Application.Info.DirectoryPath & "\sound\" & ComboBox5.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        ' The tint texts are written exactly as typed, with no numeric check, so an empty or
        ' non-numeric box is saved as it is.
        INIAccess.WriteINI("tint", "tintr", txt_R.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("tint", "tintg", txt_G.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("tint", "tintb", txt_B.Text, My.Application.Info.DirectoryPath & "/config.bst")

        ' noFlag counts how many of the nine position options are unchecked, and it reaches 9 only
        ' when none is checked. Each checked option overwrites the same SKIN/loc key, so if
        ' several were checked, the highest-numbered one is written last.
        Dim noFlag As Short = 0
        If Option1.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 1, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option2.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 2, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option3.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 3, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If


        If Option4.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 4, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option5.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 5, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option6.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 6, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option7.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 7, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option8.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 8, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option9.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 9, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        ' This only shows a message: the position key keeps whatever value the file already held,
        ' and the method goes on writing the remaining keys.
        If noFlag = 9 Then

            MsgBox("ERROR: Please select a position for Locked! box.")
        End If

        ' When Option11 is unchecked, no image key is written, so an enabled flag or path saved
        ' earlier stays in the file.
        If Option11.Checked Then
            If Text2.Text = "" Then
                MsgBox("Please enter a path to a valid image")
            Else
                INIAccess.WriteINI("image", "enabled", 1, My.Application.Info.DirectoryPath & "/config.bst")
                INIAccess.WriteINI("image", "imgpath", Text2.Text, My.Application.Info.DirectoryPath & "/config.bst")
            End If
        End If
        ' The "/" operator divides as floating point, so a track bar value of 5 is saved as 2.5
        ' and a value of 4 as 2.
        INIAccess.WriteINI("fade", "Fadein", TrackBar1.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeOut", TrackBar2.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeMethod", ComboBox2.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeoutMethod", ComboBox3.Text, My.Application.Info.DirectoryPath & "/config.bst")
        ' "(Default)" maps to ui.png in the gui folder, and any other non-empty text is taken as a
        ' file name inside that same folder.
        If Combo1.Text = "(Default)" Then
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\ui.png", My.Application.Info.DirectoryPath & "/config.bst")
        ElseIf Combo1.Text = "" Then
            MsgBox("Please Select a Valid skin")
        Else
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\" & Combo1.Text, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        ' This follows the same empty-selection rule as the startup and correct sounds: nothing is
        ' written unless an item is chosen.
        If ComboBox4.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "file", My.Application.Info.DirectoryPath & "\sound\" & ComboBox4.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If


    End Sub


    ''' <summary>
    ''' Performs the same writes in the same order as the Button7 handler, adding errFlag so the
    ''' form closes only when the position, image path and skin checks all pass.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        INIAccess.WriteINI("OP", "OP", "0." & Slider1.Value, My.Application.Info.DirectoryPath & "/config.bst")
        If ComboBox6.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "startup", My.Application.Info.DirectoryPath & "\sound\" & ComboBox6.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        If ComboBox5.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "correct", My.Application.Info.DirectoryPath & "\sound\" & ComboBox5.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        INIAccess.WriteINI("tint", "tintr", txt_R.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("tint", "tintg", txt_G.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("tint", "tintb", txt_B.Text, My.Application.Info.DirectoryPath & "/config.bst")

        Dim noFlag As Short = 0
        If Option1.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 1, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option2.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 2, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option3.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 3, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If


        If Option4.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 4, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option5.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 5, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option6.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 6, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option7.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 7, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option8.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 8, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        If Option9.Checked Then
            INIAccess.WriteINI("SKIN", "loc", 9, My.Application.Info.DirectoryPath & "/config.bst")
        Else
            noFlag = noFlag + 1
        End If

        ' errFlag is set by a missing position, an empty image path or an empty skin. It only
        ' stops the close. Every key already written before the check stays written.
        Dim errFlag As Integer = 0

        If noFlag = 9 Then
            errFlag = 1
            MsgBox("ERROR: Please select a position for Locked! box.")
        End If

        If Option11.Checked Then
            If Text2.Text = "" Then
                MsgBox("Please enter a path to a valid image")
                errFlag = 1
            Else
                INIAccess.WriteINI("image", "enabled", 1, My.Application.Info.DirectoryPath & "/config.bst")
                INIAccess.WriteINI("image", "imgpath", Text2.Text, My.Application.Info.DirectoryPath & "/config.bst")
            End If
        End If
        INIAccess.WriteINI("fade", "Fadein", TrackBar1.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeOut", TrackBar2.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeMethod", ComboBox2.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("fade", "FadeoutMethod", ComboBox3.Text, My.Application.Info.DirectoryPath & "/config.bst")
        If Combo1.Text = "(Default)" Then
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\ui.png", My.Application.Info.DirectoryPath & "/config.bst")
        ElseIf Combo1.Text = "" Then
            ' No skin/box key is written on this path, so the one already in the file remains, and
            ' errFlag keeps the form open.
            errFlag = 1
            MsgBox("Please Select a Valid skin")

        Else
            INIAccess.WriteINI("skin", "box", My.Application.Info.DirectoryPath & "\gui\" & Combo1.Text, My.Application.Info.DirectoryPath & "/config.bst")
        End If

        If ComboBox4.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "file", My.Application.Info.DirectoryPath & "\sound\" & ComboBox4.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If


        If errFlag = 0 Then
            Me.Close()
        End If

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Runs on every change to Checked, including one made in code, so the key is saved without
    ''' pressing a save button: checked stores "1" and unchecked stores "0".
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            INIAccess.WriteINI("Icons", "Disapear", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            INIAccess.WriteINI("Icons", "Disapear", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same immediate write as CheckBox6, but into the TaskBar section.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            INIAccess.WriteINI("TaskBar", "Disapear", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            INIAccess.WriteINI("TaskBar", "Disapear", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub


    ''' <summary>
    ''' Saves only the main sound key, with the same empty-selection skip and full-path value that
    ''' the save buttons use.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComboBox4.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "file", My.Application.Info.DirectoryPath & "\sound\" & ComboBox4.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

    End Sub

    ''' <summary>
    ''' Uses the same immediate "1"/"0" write, toggling the sound/enabled key.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            INIAccess.WriteINI("sound", "enabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            INIAccess.WriteINI("sound", "enabled", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Saves only the sound/correct key, using the same skip on an empty selection.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ComboBox5.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "correct", My.Application.Info.DirectoryPath & "\sound\" & ComboBox5.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If

    End Sub

    ''' <summary>
    ''' Saves only the sound/startup key, using the same skip on an empty selection.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If ComboBox6.SelectedItem = "" Then
        Else
            INIAccess.WriteINI("sound", "startup", My.Application.Info.DirectoryPath & "\sound\" & ComboBox6.SelectedItem, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same immediate "1"/"0" write, into sound/correctenabled.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            INIAccess.WriteINI("sound", "correctenabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            INIAccess.WriteINI("sound", "correctenabled", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Uses the same immediate "1"/"0" write, into sound/startupenabled.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            INIAccess.WriteINI("sound", "startupenabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            INIAccess.WriteINI("sound", "startupenabled", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub
End Class
