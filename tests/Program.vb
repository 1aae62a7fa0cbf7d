''' <summary>
''' Runs one step of a program in a process of its own, for a test to watch from outside:
''' "rebuild" presses Form3's "Rebuild Config.bst", which ends Config; "back" shows the lock's
''' backdrop and prints its bounds and the picture's place.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length > 0 AndAlso args(0) = "rebuild" Then
            Dim f As Config.Form3 = Config.My.MyProject.Forms.Form3
            f.Show()
            f.Button1.PerformClick()
        End If
        If args.Length > 0 AndAlso args(0) = "back" Then
            Dim b As BeastLock.back = BeastLock.My.MyProject.Forms.back
            b.Show()
            Console.WriteLine(b.Bounds.ToString() & " " & b.newimage.Location.ToString())
            Return 0
        End If
        Return 2
    End Function
End Module
