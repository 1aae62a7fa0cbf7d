Imports System.IO
Imports System.Reflection

''' <summary>
''' What the tests do as a user would: click a control on whatever tab holds it, answer the
''' message boxes that the programs raise, and start from a known config.bst.
''' </summary>
Module Helpers

    Public ReadOnly Property Folder As String
        Get
            Return Path.GetDirectoryName(GetType(Helpers).Assembly.Location)
        End Get
    End Property

    Public ReadOnly Property ConfigFile As String
        Get
            Return Path.Combine(Folder, "config.bst")
        End Get
    End Property

    ''' <summary>Deletes config.bst, whatever the case of its name.</summary>
    Public Sub NoConfig()
        For Each f As String In Directory.GetFiles(Folder)
            If String.Equals(Path.GetFileName(f), "config.bst", StringComparison.OrdinalIgnoreCase) Then File.Delete(f)
        Next
    End Sub

    ''' <summary>Selects the tab that holds the button, then clicks it.</summary>
    Public Sub Press(ByVal b As Button)
        Dim c As Control = b.Parent
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        b.PerformClick()
    End Sub

    ''' <summary>Types Enter into the box, as the keyboard would.</summary>
    Public Sub PressEnter(ByVal box As TextBox)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>Closes every form that a test left open.</summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Runs the action, closing each message box it shows; returns their texts.</summary>
    Public Function Answering(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If text IsNot Nothing AndAlso f.Visible Then
                                       seen.Add(CStr(text.GetValue(f)))
                                       f.DialogResult = DialogResult.OK
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

End Module
