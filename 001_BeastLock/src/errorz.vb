Option Strict Off
Option Explicit On
Friend Class errorz
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Closes this dialog and the backdrop, then End stops the whole program.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Visible = False
        Me.Close()
        back.Close()
        End
    End Sub
End Class
