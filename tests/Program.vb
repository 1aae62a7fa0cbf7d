''' <summary>
''' Runs one step of a program that ends the process, for a test to watch from outside:
''' "rebuild" presses Form3's "Rebuild Config.bst", which ends Config.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length > 0 AndAlso args(0) = "rebuild" Then
            Dim f As Config.Form3 = Config.My.MyProject.Forms.Form3
            f.Show()
            f.Button1.PerformClick()
        End If
        Return 2
    End Function
End Module
