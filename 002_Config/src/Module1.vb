Imports System.Windows.Forms

#Region "Imports"
#End Region
Module Module1

    ''' <summary>
    ''' Reverses Message (ByRef, so the caller's string is reversed too) and writes a random key
    ''' from 12 to 50 first. Each character code then follows minus a key that rises by one per
    ''' character, every field ending in ';'. For example, "ab" with key 30 gives "30;68;66;". On an
    ''' error, whatever was built so far is returned.
    ''' </summary>
    Public Function encrypt(ByRef Message As String) As String
        Randomize()

        On Error GoTo handler

        Message = Reverse_String(Message)

        Dim AversInt As Short
        Dim Aver As String
        Dim tmp As String

        tmp = Message

        AversInt = (Int(Rnd() * 75) + 25)
        If AversInt < 0 Then
            Aver = CStr(AversInt)
            Aver = Microsoft.VisualBasic.Right(Aver, Len(Aver) - 1)
            AversInt = CShort(Aver)
        End If

        AversInt = AversInt / 2

        encrypt = CStr(AversInt) & ";"

        For i As Long = 1 To Len(tmp)
            ' Asc reads only tmp's first character, and tmp loses its first character each pass,
            ' so each step encodes the next character.
            encrypt = encrypt & (Asc(Microsoft.VisualBasic.Left(tmp, i)) - AversInt) & ";"
            AversInt = AversInt + 1
            tmp = Microsoft.VisualBasic.Right(tmp, Len(tmp) - 1)
        Next i
handler:
    End Function

    ''' <summary>
    ''' Reads the key before the first ';' and adds it, rising by one, to each later field, then
    ''' reverses the result. For example, "30;68;66;" gives back "ab". Because code is ByRef, it is
    ''' emptied as it is read.
    ''' </summary>
    Public Function decrypt(ByRef code As String) As String
        On Error GoTo handler

        Dim X As Short
        Dim tmp As String = ""
        decrypt = ""

        Do Until Microsoft.VisualBasic.Left(code, 1) = ";"
            tmp = tmp & Microsoft.VisualBasic.Left(code, 1)
            code = Microsoft.VisualBasic.Right(code, Len(code) - 1)
        Loop
        X = CShort(tmp)
        tmp = ""
        code = Microsoft.VisualBasic.Right(code, Len(code) - 1)

        While code <> ""
            Do Until Microsoft.VisualBasic.Left(code, 1) = ";"
                tmp = tmp & Microsoft.VisualBasic.Left(code, 1)
                code = Microsoft.VisualBasic.Right(code, Len(code) - 1)
            Loop
            decrypt = decrypt & Chr(CInt(tmp) + X)
            code = Microsoft.VisualBasic.Right(code, Len(code) - 1)
            tmp = ""
            X = X + 1
        End While

        Return Reverse_String(decrypt)
handler:
    End Function


    Function Reverse_String(ByRef Message As String) As String
        Dim result As String = ""
        For i As Long = 1 To Len(Message)
            ' Takes the i-th character from the end, so "abc" yields c, b, a.
            result = result & Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(Message, i), 1)
        Next i
        Reverse_String = result
    End Function

End Module
