' Stores the settings of a lock screen program in config.bst, in the program's own folder, through
' WriteINI. Most radio buttons and check boxes write their key as soon as they change. Sliders,
' text boxes and combo boxes are saved only when their button is clicked. Colour text boxes and
' sliders are kept in step with a preview box. One check box adds or removes a Run entry in the
' registry. Two forms, TestFront and TestBack, preview the fade settings by stepping their opacity
' in loops that block the UI thread.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckBox4 stores the ColdBoot Enabled key, and it can be enabled only while CheckBox5, which
    ''' owns the Run registry entry, is ticked.
    ''' </summary>
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Red channel slider, kept in step with txt_R; sld_Control2 and sld_Control3 do the same for
    ''' green and blue.
    ''' </summary>
    Friend WithEvents sld_Control As System.Windows.Forms.TrackBar

    ''' <summary>
    ''' Options 12 to 20 each write skin pasloc when they become checked, numbered in reverse:
    ''' Option20 writes 1 and Option12 writes 9. Testing sender skips the event that is raised when
    ''' a button is unticked.
    ''' </summary>
    Private Sub Option16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option16.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "5", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option17.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "4", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option18.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "3", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option19.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "2", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option20.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "1", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option15.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "6", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option14.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "7", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option13.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "8", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option12.CheckedChanged
        If sender.Checked = True Then
            Option21.Checked = False
            WriteINI("skin", "pasloc", "9", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Setting the nine options to False raises their handlers, but each of them writes only when
    ''' checked, so pasloc ends as 10.
    ''' </summary>
    Private Sub Option21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option21.CheckedChanged
        If sender.Checked = True Then
            ' Option12 to Option20 sit in Picture2, another container, so they are unticked here.
            For Each o As RadioButton In New RadioButton() {Option12, Option13, Option14, Option15, Option16, Option17, Option18, Option19, Option20}
                o.Checked = False
            Next
            ' 10 is read by the lock as centred on the primary screen.
            WriteINI("skin", "pasloc", "10", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Packs both check boxes into one op2 value: both ticked gives 1, only Check1 gives 2, only
    ''' Check2 gives 3, neither gives 0. Check2_CheckedChanged repeats the same mapping, so the
    ''' value is right whichever box changed.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        If Check2.Checked = True And Check1.Checked = True Then
            WriteINI("op", "op2", "1", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = True And Check1.Checked = False Then
            WriteINI("op", "op2", "3", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = False And Check1.Checked = True Then
            WriteINI("op", "op2", "2", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = False And Check1.Checked = False Then
            WriteINI("op", "op2", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires for the button that loses its check, so only the newly checked one
    ''' of Option10 and Option11 writes image enabled.
    ''' </summary>
    Private Sub Option10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option10.CheckedChanged
        If sender.Checked = True Then
            If Option10.Checked = True Then
                WriteINI("image", "enabled", "0", My.Application.Info.DirectoryPath & "/config.bst")
            Else
            End If
        End If
    End Sub

    Private Sub Option11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option11.CheckedChanged
        If sender.Checked = True Then
            If Option11.Checked = True Then
                WriteINI("image", "enabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clamps the text to 0 to 255. Assigning Text raises TextChanged again, so the handler reruns
    ''' on the corrected value. For example, typing 300 becomes 255 and typing abc becomes 0.
    ''' </summary>
    Private Sub txt_R_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_R.TextChanged
        If Not IsNumeric(txt_R.Text) Then
            txt_R.Text = 0
        ElseIf txt_R.Text > 255 Then
            txt_R.Text = 255
        ElseIf txt_R.Text < 0 Then
            txt_R.Text = 0
        End If
        ' RGB puts red in the low byte, which is the order ColorTranslator.FromOle reads, so R
        ' 255, G 0, B 0 shows pure red. The other two channels come from their sliders.
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(txt_R.Text, sld_Control2.Value, sld_Control3.Value))
        sld_Control.Value = txt_R.Text
    End Sub

    ''' <summary>
    ''' Same clamping, preview and slider update as the red handler, here for green.
    ''' </summary>
    Private Sub txt_G_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_G.TextChanged
        If Not IsNumeric(txt_G.Text) Then
            txt_G.Text = 0
        ElseIf txt_G.Text > 255 Then
            txt_G.Text = 255
        ElseIf txt_G.Text < 0 Then
            txt_G.Text = 0
        End If
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(sld_Control.Value, txt_G.Text, sld_Control3.Value))
        sld_Control2.Value = txt_G.Text
    End Sub

    ''' <summary>
    ''' Same clamping, preview and slider update as the red handler, here for blue.
    ''' </summary>
    Private Sub txt_B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_B.TextChanged
        If Not IsNumeric(txt_B.Text) Then
            txt_B.Text = 0
        ElseIf txt_B.Text > 255 Then
            txt_B.Text = 255
        ElseIf txt_B.Text < 0 Then
            txt_B.Text = 0
        End If
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, txt_B.Text))
        sld_Control3.Value = txt_B.Text
    End Sub

    ''' <summary>
    ''' Scroll is raised by user moves and not by the Value assignment in txt_R_TextChanged, so
    ''' writing the text back here does not start a loop.
    ''' </summary>
    Private Sub sld_Control_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control.Scroll
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_R.Text = sld_Control.Value
    End Sub

    Private Sub sld_Control2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control2.Scroll
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_G.Text = sld_Control2.Value
    End Sub

    Private Sub sld_Control3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control3.Scroll
        pic_Colour.BackColor = ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_B.Text = sld_Control3.Value
    End Sub

    ''' <summary>
    ''' Does nothing; Slider1 is read only when Command1 saves the OP key.
    ''' </summary>
    Private Sub Slider1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider1.Scroll

    End Sub

    Private Sub Command6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
        With dlgOpenImg
            .Title = "Open Image"
            .Filter = "Images files|*.jpg;*.bmp;*.png;*.gif;*.jpeg"
            ' Text2 takes the chosen file only when the dialog is answered with Open.
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Text2.Text = dlgOpenImg.FileName
            End If
        End With
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click

        ' The slider value is appended as text after "0.", so 7 is saved as 0.7 and 25 as 0.25.
        WriteINI("OP", "OP", "0." & Slider1.Value, My.Application.Info.DirectoryPath & "/config.bst")
        ' The tint values are the clamped text of the three boxes, each from 0 to 255.
        WriteINI("tint", "tintr", txt_R.Text, My.Application.Info.DirectoryPath & "/config.bst")
        WriteINI("tint", "tintg", txt_G.Text, My.Application.Info.DirectoryPath & "/config.bst")
        WriteINI("tint", "tintb", txt_B.Text, My.Application.Info.DirectoryPath & "/config.bst")
    End Sub

    ''' <summary>
    ''' Saves the lock position and the image path on demand. The Option1 to Option9 handlers
    ''' already write loc when ticked, so this writes the chosen value again.
    ''' </summary>
    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        ' noFlag counts unticked position options. 9 means none of the nine is chosen.
        Dim noFlag As Int16
        noFlag = 0

        If Option1.Checked = True Then
            WriteINI("SKIN", "loc", 1, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option2.Checked = True Then
            WriteINI("SKIN", "loc", 2, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option3.Checked = True Then
            WriteINI("SKIN", "loc", 3, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option4.Checked = True Then
            WriteINI("SKIN", "loc", 4, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option5.Checked = True Then
            WriteINI("SKIN", "loc", 5, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option6.Checked = True Then
            WriteINI("SKIN", "loc", 6, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option7.Checked = True Then
            WriteINI("SKIN", "loc", 7, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option8.Checked = True Then
            WriteINI("SKIN", "loc", 8, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If

        If Option9.Checked = True Then
            WriteINI("SKIN", "loc", 9, My.Application.Info.DirectoryPath & "/config.bst")
        Else : noFlag += 1
        End If


        ' A missing position only shows a warning; the image checks below still run.
        If noFlag = 9 Then
            MsgBox("ERROR: Please select a position for Locked! box.")
        End If

        ' An empty path shows a message and leaves the image keys untouched. Any other text sets
        ' image enabled to 1, whatever Option10 or Option11 last wrote.
        If Text2.Text = "" Then
            MsgBox("ERROR: Please enter a valid image path name.")
        Else
            WriteINI("image", "enabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
            WriteINI("image", "imgpath", Text2.Text, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.CheckedChanged
        If Check2.Checked = True And Check1.Checked = True Then
            WriteINI("op", "op2", "1", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = True And Check1.Checked = False Then
            WriteINI("op", "op2", "3", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = False And Check1.Checked = True Then
            WriteINI("op", "op2", "2", My.Application.Info.DirectoryPath & "/config.bst")
        End If
        If Check2.Checked = False And Check1.Checked = False Then
            WriteINI("op", "op2", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Shows the default instance of Form2 without waiting for it to close.
    ''' </summary>
    Private Sub Command8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command8.Click
        Form2.Visible = True

    End Sub

    ''' <summary>
    ''' Options 1 to 9 write skin loc as soon as they are ticked, using the same numbers as
    ''' Command3.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 1, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 2, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option3.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 3, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option4.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 4, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option5.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 5, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option6.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 6, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option7.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 7, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option8.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 8, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    Private Sub Option9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option9.CheckedChanged
        If sender.Checked = True Then
            WriteINI("skin", "loc", 9, My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Writes fade Enabled as 1 or 0 on every change of the box.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            WriteINI("fade", "Enabled", "1", My.Application.Info.DirectoryPath & "/config.bst")
        Else
            WriteINI("fade", "Enabled", "0", My.Application.Info.DirectoryPath & "/config.bst")
        End If
    End Sub

    ''' <summary>
    ''' Track bar values are halved before saving, so 7 is stored as 3.5. The combo texts are stored
    ''' unchanged and are the same names that Button6 compares in its preview.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        WriteINI("fade", "Fadein", TrackBar1.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        WriteINI("fade", "FadeOut", TrackBar2.Value / 2, My.Application.Info.DirectoryPath & "/config.bst")
        WriteINI("fade", "FadeMethod", ComboBox2.Text, My.Application.Info.DirectoryPath & "/config.bst")
        WriteINI("fade", "FadeoutMethod", ComboBox3.Text, My.Application.Info.DirectoryPath & "/config.bst")
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Does nothing; TrackBar1 is read by Button5 when saving and by Button6 when previewing.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

    End Sub


    ''' <summary>
    ''' ColdBoot can be written only while CheckBox5 is ticked. Otherwise this box is forced back to
    ''' unticked and a message is shown.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox5.Checked = True Then
            If CheckBox4.Checked = True Then
                WriteINI("ColdBoot", "Enabled", "1", My.Application.Info.DirectoryPath & "\config.bst")
            Else
                WriteINI("ColdBoot", "Enabled", "0", My.Application.Info.DirectoryPath & "\config.bst")
            End If
        Else
            CheckBox4.Checked = False
            MsgBox("Please Enable the Beast Lock Service")
        End If
    End Sub

    ''' <summary>
    ''' Ticking adds a value under the HKEY_LOCAL_MACHINE Run key that points at the service
    ''' executable beside this program. Unticking removes that value and clears CheckBox4. Both
    ''' RegistryHelper calls report success as a Boolean.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            CheckBox4.Enabled = True
            Dim keyValue As String = My.Application.Info.DirectoryPath & "\Beast Lock Service.exe"
            If Not RegistryHelper.CreateValue(RegistryHelper.ERegistryPossibleRoots.HKEY_LOCAL_MACHINE, "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "Beast Lock Service", keyValue) Then
                MsgBox("There was an error writing data to the registry, please restart Config.exe")
                ' Unticking here raises this handler again, which takes the Else branch, disables
                ' CheckBox4 and tries to delete the value.
                CheckBox5.Checked = False
            Else
            End If

        Else
            CheckBox4.Enabled = False
            CheckBox4.Checked = False
            If RegistryHelper.DeleteValue(RegistryHelper.ERegistryPossibleRoots.HKEY_LOCAL_MACHINE, "SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "Beast Lock Service") Then

            Else
                MsgBox("There was an error writing data to the registry, please restart Config.exe")
            End If
        End If
    End Sub

    Public Sub FadeinFunction(ByVal time As String, ByVal method As Integer, ByVal frmmainopacity As Double, ByVal backopacity As Double)
        ' The twin of FadeoutFunction, raising opacity from its current value up to the target:
        ' method 3 fades TestFront in, 1 TestBack and 2 both, in the same number of steps.
        Dim fadefloat As Integer = CInt(time * 10)
        ' Step counts are hundredths of opacity still to cover. A target of 1 from a current 0
        ' gives 100 steps, each followed by a sleep of time * 10 ms, so a time of "5" takes at
        ' least 5 seconds.
        Dim steptimes1 As Integer = CInt((frmmainopacity * 100) - (TestFront.Opacity * 100))
        Dim steptimes2 As Integer = CInt((backopacity * 100) - (TestBack.Opacity * 100))
        If method = 3 Then
            For a = 1 To steptimes1
                TestFront.Opacity += 0.01
                ' Refresh repaints at once because Sleep blocks the UI thread, so no paint
                ' messages are handled until the loop ends.
                TestFront.Refresh()
                Threading.Thread.Sleep(fadefloat)
            Next

        ElseIf method = 2 Then
            ' TestBack moves in proportion, so both forms reach their targets on the same step.
            ' 100 front steps and 100 back hundredths give 0.01 per step, while 50 back hundredths
            ' would give 0.005.
            Dim raiseopacity As Double = (steptimes2 / 100) / steptimes1
            For a = 1 To steptimes1
                TestFront.Opacity += 0.01
                TestFront.Refresh()
                TestBack.Opacity += raiseopacity
                TestBack.Refresh()
                Threading.Thread.Sleep(fadefloat)
            Next

        ElseIf method = 1 Then
            For a = 1 To steptimes2
                TestBack.Opacity += 0.01
                TestBack.Refresh()
                Threading.Thread.Sleep(fadefloat)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lowers opacity from the current values down to the targets. Methods are numbered differently
    ''' from FadeinFunction: 1 fades TestFront, 3 fades TestBack and 2 fades both. Each step removes
    ''' 0.01 and sleeps time * 10 ms.
    ''' </summary>
    Public Sub FadeoutFunction(ByVal time As String, ByVal method As Integer, ByVal frmmainopacity As Double, ByVal backopacity As Double, ByVal frmmaincurrentopacity As Double, ByVal backcurrentopacity As Double)
        If method = 1 Then
            Dim fadefloat As Integer = CInt(time * 10)
            Dim steptimes As Integer = CInt((frmmaincurrentopacity * 100) - (frmmainopacity * 100))
            For a = 1 To steptimes
                TestFront.Opacity -= 0.01
                TestFront.Refresh()
                Threading.Thread.Sleep(fadefloat)
                TestFront.Refresh()
            Next

        ElseIf method = 2 Then
            Dim fadefloat As Integer = CInt(time * 10)
            Dim steptimes1 As Integer = CInt((frmmaincurrentopacity * 100) - (frmmainopacity * 100))
            Dim steptimes2 As Integer = CInt((backcurrentopacity * 100) - (backopacity * 100))
            ' The back reduction per step works out to steptimes2 / steptimes1 / 100. Going from 1
            ' to 0 on both forms gives 100 / 100 / 100 = 0.01, so both reach zero on the last
            ' step.
            Dim reduceopacity As Double = ((steptimes2 / 100) / (steptimes1 / 100)) / 100
            For a = 1 To steptimes1
                TestFront.Opacity -= 0.01
                TestFront.Refresh()
                TestBack.Opacity -= reduceopacity
                TestBack.Refresh()
                Threading.Thread.Sleep(fadefloat)
                TestBack.Refresh()
            Next

        ElseIf method = 3 Then
            Dim fadefloat As Integer = CInt(time * 10)
            Dim steptimes As Integer = CInt((backcurrentopacity * 100) - (backopacity * 100))
            For a = 1 To steptimes
                TestBack.Opacity -= 0.01
                TestBack.Refresh()
                Threading.Thread.Sleep(fadefloat)
                TestBack.Refresh()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Previews the chosen fades on TestFront and TestBack. Both are shown at opacity 0, faded in
    ''' as ComboBox2 says, faded out as ComboBox3 says, then hidden again. The form does not respond
    ''' until the loops finish.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TestBack.Visible = True
        TestFront.Visible = True
        TestFront.Opacity = 0
        TestBack.Opacity = 0
        'Fadein
        If ComboBox2.Text = "Password Box" Then


            ' Password Box fades only TestFront, so TestBack is made fully opaque first.
            ' FadeinFunction's method 3 then takes TestFront from 0 to 1.
            TestBack.Opacity = 1
            FadeinFunction(TrackBar1.Value.ToString, 3, 1, 1)

        ElseIf ComboBox2.Text = "None" Then
            TestFront.Opacity = 1
            TestBack.Opacity = 1

        ElseIf ComboBox2.Text = "Background" Then

            ' Background fades TestBack while TestFront is shown at full opacity.
            TestFront.Opacity = 1
            FadeinFunction(TrackBar1.Value.ToString, 1, 1, 1)

        ElseIf ComboBox2.Text = "Password Box & Background" Then
            ' Both forms rise from 0 to 1 together in 100 steps.
            FadeinFunction(TrackBar1.Value.ToString, 2, 1, 1)

        End If
        'Fadeout
        If ComboBox3.Text = "Password Box" Then
            ' Fade-out targets are 0 and the starting values are 1, so each method runs 100 steps.
            ' Method 1 matches Password Box here because FadeoutFunction numbers the front form as
            ' 1.
            FadeoutFunction(TrackBar2.Value.ToString, 1, 0, 0, 1, 1)

        ElseIf ComboBox3.Text = "None" Then
            ' None clears both forms at once, and it is the only branch that reports the test as
            ' complete.
            TestFront.Opacity = 0
            TestBack.Opacity = 0
            MsgBox("Test Complete")

        ElseIf ComboBox3.Text = "Background" Then

            FadeoutFunction(TrackBar2.Value.ToString, 3, 0, 0, 1, 1)

        ElseIf ComboBox3.Text = "Password Box & Background" Then

            FadeoutFunction(TrackBar2.Value.ToString, 2, 0, 0, 1, 1)

        End If
        ' If the combo text matches no branch, the forms keep whatever opacity they reached until
        ' they are hidden here.
        TestBack.Visible = False
        TestFront.Visible = False
    End Sub

End Class
