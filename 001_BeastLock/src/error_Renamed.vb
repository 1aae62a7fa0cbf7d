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
    ''' Timer2 keeps running after hiding, so a dialog shown again can be hidden in under three
    ''' seconds.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        Me.Visible = False
    End Sub
End Class
