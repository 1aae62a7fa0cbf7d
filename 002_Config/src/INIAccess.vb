Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic


''' <summary>
''' Wraps the Win32 profile-string calls, so INI access needs no parser of its own.
''' </summary>
Module INIAccess

    ' INI File Functions ***********************************************************************************************
    '
    ' This module provides functions to support access to .ini files.

#Region "INI File Functions"

    ' This function saves a value to a .ini file ( Call WriteINI(Sectionname, Keyname, Thevalue, INIPath) ):

    ' This function loads a value from a .ini file ( Call Readini(Sectionname, Keyname, INIPath) ):

    Public Function Readini(ByVal SectionName As String, ByVal KeyName As String, ByVal INIPath As String) As String

        ' Reads a value from the designated key in the designated section and .ini file ( Call Readini(Sectionname, Keyname, INIPath) ):

        Dim LenString As Integer, mString As String

        ' The buffer holds 1024 characters. The API stops at the buffer size minus one, so longer
        ' values come back cut off at 1023 characters.
        mString = Space(1024)
        LenString = GetPrivateProfileString(SectionName, KeyName, "", mString, mString.Length, INIPath)

        ' The default is "", so a missing file, a missing key and an empty value all return "" and
        ' can't be told apart.
        If LenString > 0 Then
            Return mString.Substring(0, LenString)
        Else : Return ""
        End If

    End Function

    Public Sub WriteINI(ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String, ByVal INIPath As String)

        ' Writes a value to the designated key in the designated section and .ini file ( Call WriteINI(Sectionname, Keyname, Thevalue, INIPath) ):
        WritePrivateProfileString(SectionName, KeyName, TheValue, INIPath)

    End Sub

    ''' <summary>
    ''' Any failure to open the file for reading returns False, whether the file is missing or
    ''' access is denied.
    ''' </summary>
    Public Function FileExists(ByRef FullFileName As String) As Boolean

        ' USE: FileExists("C:\PathName\FileName.ext") - Returns a boolean value

        On Error GoTo Err_Handler   ' This statement means: if the file does not exist, don't let the program crash with an error!
        FileOpen(1, FullFileName, OpenMode.Input)
        FileClose(1)
        Return True

Err_Handler:
        Return False

    End Function

#End Region

End Module
