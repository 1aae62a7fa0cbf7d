Option Strict Off
Option Explicit On 

Imports Microsoft.Win32
Module RegistryHelper

    ''' <summary>
    ''' These are plain 0-6 ordinals that GetRegKey maps to the .NET root keys. They are not Win32
    ''' HKEY handle values.
    ''' </summary>
    Public Enum ERegistryPossibleRoots
        HKEY_CLASSES_ROOT
        HKEY_CURRENT_CONFIG
        HKEY_CURRENT_USER
        HKEY_DYNDATA
        HKEY_LOCAL_MACHINE
        HKEY_PERFORMANCE_DATA
        HKEY_USERS
    End Enum


    ''' <summary>
    ''' Returns the shared root key object. A value outside the enum matches no Case and returns
    ''' Nothing, so the caller fails on its next member call.
    ''' </summary>
    Private Function GetRegKey(ByVal lngRoot As ERegistryPossibleRoots) As RegistryKey
        On Error GoTo ErrProzHandle

        Select Case lngRoot
            Case ERegistryPossibleRoots.HKEY_CLASSES_ROOT
                GetRegKey = Microsoft.Win32.Registry.ClassesRoot

            Case ERegistryPossibleRoots.HKEY_CURRENT_CONFIG
                GetRegKey = Microsoft.Win32.Registry.CurrentConfig

            Case ERegistryPossibleRoots.HKEY_CURRENT_USER
                GetRegKey = Microsoft.Win32.Registry.CurrentUser

            Case ERegistryPossibleRoots.HKEY_DYNDATA
                GetRegKey = Microsoft.Win32.Registry.DynData

            Case ERegistryPossibleRoots.HKEY_LOCAL_MACHINE
                GetRegKey = Microsoft.Win32.Registry.LocalMachine

            Case ERegistryPossibleRoots.HKEY_PERFORMANCE_DATA
                GetRegKey = Microsoft.Win32.Registry.PerformanceData

            Case ERegistryPossibleRoots.HKEY_USERS
                GetRegKey = Microsoft.Win32.Registry.Users

        End Select
        Exit Function

ErrProzHandle:
        ' Err is copied before On Error Resume Next, because that statement clears Err. The caller
        ' then gets the original number, source and description back.
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        GetRegKey = Nothing

        Err.Clear  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function


    ''' <summary>
    ''' Opens the key read-only. A missing key gives False, but errors such as denied access are
    ''' raised again instead of turning into False.
    ''' </summary>
    Public Function DoesKeyExist(ByVal lngRootKey As ERegistryPossibleRoots, ByVal strKey As String) As Boolean
        'LOGIC: simply try to open the key to check if it exists (try to read)
        On Error GoTo ErrFehlerbehandler

        Dim blnExist As Boolean
        Dim rkResult As RegistryKey

        rkResult = GetRegKey(lngRootKey)  'Use simply RegLib function to determine
        rkResult = rkResult.OpenSubKey(strKey, False)  'If it Does not exist, the return value is rkResult=Nothing="null"

        If rkResult Is Nothing Then  ' is important to use IS, because it is an object value (no primitve data type)
            blnExist = False
        Else
            blnExist = True
        End If

        If Not rkResult Is Nothing Then
            rkResult.Close()  'clean resources properly
            rkResult = Nothing
        End If

        DoesKeyExist = blnExist
        Exit Function

ErrFehlerbehandler:
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        ' Under Resume Next this Close is harmless even when rkResult is Nothing.
        rkResult.Close()  'clean resources properly
        rkResult = Nothing

        DoesKeyExist = blnExist     'Always return a value ... even in error case ;-)

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function


    ''' <summary>
    ''' CreateSubKey also creates missing parent keys along the path. An existing key is opened, so
    ''' calling this again still returns True.
    ''' </summary>
    Public Function CreateDirectory(ByVal lngrootkey As ERegistryPossibleRoots, ByVal strKey As String) As Boolean
        On Error GoTo ErrProzHandle

        Dim blnResult As Boolean
        Dim rkR As RegistryKey

        rkR = GetRegKey(lngrootkey)
        rkR = rkR.CreateSubKey(strKey)

        If rkR Is Nothing Then
            blnResult = False
        Else : blnResult = True
        End If

        rkR.Close()  'clean resources properly
        rkR = Nothing
        CreateDirectory = blnResult

        Exit Function

ErrProzHandle:
        'IMPORTANT: In error case rkR must be set to nothing
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        rkR.Close()  'clean resources properly
        rkR = Nothing

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function


    ''' <summary>
    ''' Without bRecursive, a key that still has subkeys raises an error. A missing key raises an
    ''' error either way, so the result is True or an exception.
    ''' </summary>
    Public Function DeleteDirectory(ByVal lngrootkey As ERegistryPossibleRoots, ByVal strKey As String, Optional ByVal bRecursive As Boolean = False) As Boolean
        On Error GoTo ErrProzHandle

        Dim blnResult As Boolean = True
        Dim rkR As RegistryKey

        rkR = GetRegKey(lngrootkey)
        If bRecursive Then
            rkR.DeleteSubKeyTree(strKey)
        Else
            rkR.DeleteSubKey(strKey)
        End If

        rkR.Close()  'clean resources properly
        rkR = Nothing
        DeleteDirectory = blnResult
        Exit Function

ErrProzHandle:
        'IMPORTANT: In error case rkR must be set to nothing
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        rkR.Close()  'clean resources properly
        rkR = Nothing
        DeleteDirectory = blnResult

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function

    ''' <summary>
    ''' A missing value returns objDefault. A missing key leaves rkR as Nothing, so GetValue raises
    ''' an error and it is passed on.
    ''' </summary>
    Public Function QueryValue(ByVal lngrootkey As ERegistryPossibleRoots _
                               , ByVal strKey As String _
                               , ByVal strValName As String _
                               , ByVal objDefault As String) As String
        On Error GoTo ErrProzHandle

        Dim rkR As RegistryKey

        QueryValue = Nothing
        rkR = GetRegKey(lngrootkey)
        rkR = rkR.OpenSubKey(strKey)
        ' Option Strict Off lets CType turn a DWORD into text, e.g. 42 becomes "42". Multi-string
        ' or binary values raise a cast error.
        QueryValue = CType(rkR.GetValue(strValName, objDefault), String)

        rkR.Close()  'clean resources properly
        rkR = Nothing
        Exit Function

ErrProzHandle:
        'IMPORTANT: In error case rkR must be set to nothing
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        QueryValue = Nothing
        rkR.Close()  'clean resources properly
        rkR = Nothing

        'Return value correct for error cases is set already

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function

    ''' <summary>
    ''' The key must already exist and is not created here, so a missing key returns False. The
    ''' value is stored as a string and overwrites any old value of that name.
    ''' </summary>
    Public Function CreateValue(ByVal lngrootkey As ERegistryPossibleRoots _
                                , ByVal strKey As String _
                                , ByVal strValName As String _
                                , ByVal objVal As String) As Boolean
        On Error GoTo ErrProzHandle

        Dim blnResult As Boolean = False
        Dim rkR As RegistryKey

        'Open the key to write in
        rkR = GetRegKey(lngrootkey)
        rkR = rkR.OpenSubKey(strKey, True)  'True = Writable key
        If Not rkR Is Nothing Then
            'write value
            rkR.SetValue(strValName, objVal)

            ' Flush writes the change through to the registry before the handle is closed.
            rkR.Flush()
            blnResult = True

            rkR.Close()  'clean resources properly
            rkR = Nothing
        Else
            blnResult = False
        End If

        CreateValue = blnResult
        Exit Function

ErrProzHandle:
        'IMPORTANT: In error case rkR must be set to nothing
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        rkR.Close()  'clean resources properly
        rkR = Nothing
        CreateValue = blnResult

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function

    ''' <summary>
    ''' A missing key returns False. A missing value name makes DeleteValue raise an error, which is
    ''' passed on rather than returned as False.
    ''' </summary>
    Public Function DeleteValue(ByVal lngrootkey As ERegistryPossibleRoots _
                                , ByVal strKey As String _
                                , ByVal strValName As String) As Boolean
        On Error GoTo ErrProzHandle

        'LOGIC: Open the registry key for writting and check result to check if write was successfull

        Dim blnResult As Boolean = False
        Dim rkR As RegistryKey

        'Open the key to write in
        rkR = GetRegKey(lngrootkey)
        rkR = rkR.OpenSubKey(strKey, True)  'True = Writable key
        If Not rkR Is Nothing Then
            'delete value
            rkR.DeleteValue(strValName)

            rkR.Flush()
            blnResult = True

            rkR.Close()  'clean resources properly
            rkR = Nothing
        Else
            blnResult = False
        End If

        DeleteValue = blnResult
        Exit Function

ErrProzHandle:
        'IMPORTANT: In error case rkR must be set to nothing
        Dim lngErrorNumber As Integer, strErrDescri As String, strErrSource As String

        lngErrorNumber = Err.Number
        strErrSource = Err.Source
        strErrDescri = Err.Description

        On Error Resume Next
        rkR.Close()  'clean resources properly
        rkR = Nothing
        DeleteValue = blnResult

        Err.Clear()  'Following raise Reset Error info -> so clear to ensure correct handling
        Err.Raise(lngErrorNumber, strErrSource, strErrDescri)

    End Function

End Module
