' Stand-in for user32's ShowCursor, GetSystemMetrics and POINT structure, which are not to be
' had off Windows.
Module User32

    Private Const SM_CXVIRTUALSCREEN As Integer = 78
    Private Const SM_CYVIRTUALSCREEN As Integer = 79

    Private displayCount As Integer

    ''' <summary>user32's POINT, a point in screen pixels.</summary>
    Public Structure POINTAPI
        Public X As Integer
        Public Y As Integer
    End Structure

    ''' <summary>
    ''' Hides or shows the cursor and returns the display count, which goes down by one for each
    ''' hide and up by one for each show, as user32 keeps it.
    ''' </summary>
    Public Function ShowCursor(ByVal bShow As Boolean) As Integer
        If bShow Then
            Cursor.Show()
            displayCount += 1
        Else
            Cursor.Hide()
            displayCount -= 1
        End If
        Return displayCount
    End Function

    ''' <summary>
    ''' Answers the virtual screen's width and height from SystemInformation; 0 for any other metric.
    ''' </summary>
    Public Function GetSystemMetrics(ByVal nIndex As Integer) As Integer
        Select Case nIndex
            Case SM_CXVIRTUALSCREEN
                Return SystemInformation.VirtualScreen.Width
            Case SM_CYVIRTUALSCREEN
                Return SystemInformation.VirtualScreen.Height
        End Select
        Return 0
    End Function

End Module
