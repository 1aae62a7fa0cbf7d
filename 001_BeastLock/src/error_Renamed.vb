Option Strict Off
Option Explicit On
Friend Class error_Renamed
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Visible = False
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        If Me.Visible = True Then
            Me.Activate()
        Else : 
        End If
    End Sub

    ''' <summary>
    ''' Timer2 starts afresh each time the dialog is shown and stops when it hides, so each
    ''' showing stays up for three seconds.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        Me.Visible = False
    End Sub

    Private Sub error_Renamed_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
        Timer2.Enabled = Me.Visible
    End Sub
End Class
