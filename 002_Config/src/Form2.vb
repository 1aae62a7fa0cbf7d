Imports System.Windows.Forms

#Region "Imports"
#End Region
Public Class Form2
#Region "Form"
#Region "KeyAction"
#End Region
#Region "Command_Click"
    ''' <summary>
    ''' Hides this form and shows the default instance of Form1 again without saving anything chosen
    ''' here.
    ''' </summary>
    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Visible = False
        Form1.Visible = True
    End Sub
    ''' <summary>
    ''' Saves the three tint text boxes as strings under the image section of config.bst in the
    ''' application folder, then hides the form. The text boxes, not the sliders, are what gets
    ''' stored.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        INIAccess.WriteINI("image", "tintr", txt_R.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("image", "tintg", txt_G.Text, My.Application.Info.DirectoryPath & "/config.bst")
        INIAccess.WriteINI("image", "tintb", txt_B.Text, My.Application.Info.DirectoryPath & "/config.bst")
        Me.Visible = False
    End Sub
#End Region
#Region "Scroll"
    ''' <summary>
    ''' Each slider handler rebuilds the preview from all three sliders, so the swatch stays right
    ''' whichever one moved. RGB packs red + green*256 + blue*65536 and FromOle turns that into a
    ''' Color. Each handler then updates only its own text box.
    ''' </summary>
    Private Sub sld_Control3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control3.Scroll
        pic_Colour.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_B.Text = CStr(sld_Control3.Value)
    End Sub
    Private Sub sld_Control2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control2.Scroll
        pic_Colour.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_G.Text = CStr(sld_Control2.Value)
    End Sub
    Private Sub sld_Control_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sld_Control.Scroll
        pic_Colour.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(sld_Control.Value, sld_Control2.Value, sld_Control3.Value))
        txt_R.Text = CStr(sld_Control.Value)
    End Sub
#End Region
#Region "Form2"
#End Region
#Region "CanPr"
#End Region
#End Region
End Class
