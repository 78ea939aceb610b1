' Reads, checks and creates string values under HKEY_LOCAL_MACHINE\SOFTWARE, and every path is
' given relative to that root. check_get_and_Create takes a backslash path whose last segment
' names a value. If the value exists, it reads it through get_regvalue. If it is absent,
' create_registry builds the key chain and writes the default. create_registry walks the segments
' from the root, so each level exists before its child is opened. Every method catches exceptions
' and reports failure as False instead of throwing.
Imports Microsoft.Win32
Public Class TCRegistry
    ''' <summary>
    ''' For "App\Settings\Port" it looks up Port under SOFTWARE\App\Settings. When Port is missing,
    ''' it writes defaultvalue and returns True but leaves returnvalue untouched. A path with no
    ''' backslash makes Substring throw, and the Catch turns that into False.
    ''' </summary>
    Public Function check_get_and_Create(ByVal regnameandKey As String, ByVal defaultvalue As String, ByRef returnvalue As String) As Boolean
        Dim split() As String = regnameandKey.Split("\")
        Dim i As Integer = 0
        Dim parent As String = ""
        Dim key As String = ""
        Dim boolvalue As Boolean = False

        Try

            ' The last segment names a value under the key that the segments before it name.
            If Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\" & regnameandKey.Substring(0, regnameandKey.LastIndexOf("\")), split(UBound(split)), Nothing) Is Nothing Then
                If UBound(split) > 0 Then
                    For i = 0 To UBound(split) - 1
                        parent = parent & split(i) & "\"
                    Next
                    ' Drops the trailing backslash left by the loop, so "App\Settings\" becomes
                    ' "App\Settings".
                    parent = parent.Substring(0, Len(parent) - 1)
                    key = split(UBound(split))
                Else
                    Return False
                End If
                'create key
                If create_registry(parent, key, defaultvalue) = True Then
                    Return True
                Else
                    Return False
                End If
            Else
                'if exist get the key
                For i = 0 To UBound(split) - 1
                    parent = parent & split(i) & "\"
                Next
                parent = parent.Substring(0, Len(parent) - 1)
                key = split(UBound(split))

                'check key value and if exists return value
                boolvalue = get_regvalue(parent, key, returnvalue)
                Return boolvalue
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Function check_Registry(ByVal Regname As String) As Boolean
        Try
            Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Regname)
                ' OpenSubKey returns Nothing for a missing key, so this tests only that the key
                ' exists.
                If Not rkey Is Nothing Then Return True Else Return False
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function check_RegistryParentandKey(ByVal Parent As String, ByVal Keyname As String, ByRef returnValue As String) As Boolean

        Try
            Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Parent, True)
                If Not rkey Is Nothing Then
                    ' True means only that the key opened; a missing value leaves returnValue as
                    ' Nothing.
                    returnValue = rkey.GetValue(Keyname)
                    Return True
                Else
                    Return False
                End If
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function get_regvalue(ByVal parent As String, ByVal KeyName As String, ByRef returnValue As String) As Boolean
        Try
            Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & parent, True)
                Dim value As String
                ' A missing parent leaves rkey as Nothing, so this line throws and the Catch
                ' reports "" and False.
                value = rkey.GetValue(KeyName)
                returnValue = value
            End Using

            Return True
        Catch ex As Exception
            returnValue = ""
            Return False
        End Try
    End Function

    Private Function create_LoopRegistry(ByVal parent As String, ByVal regname As String) As Boolean
        Try
            Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & parent, True)
                ' Creates exactly one level. Close releases the handle that CreateSubKey returns.
                rkey.CreateSubKey(regname).Close()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function create_registry(ByVal parent As String, ByVal KeyName As String, ByVal DefaultValue As String) As Boolean
        Try
            Dim regparent() As String = parent.Split("\")
            Dim currentparent As String = ""
            If UBound(regparent) > 0 Then
                For i As Integer = 0 To UBound(regparent)
                    ' For "App\Settings": pass 0 checks "App" and creates it at the root. Pass 1
                    ' checks "App\Settings" and creates Settings under "App". A level that fails
                    ' to appear makes the later OpenSubKey return Nothing, so SetValue throws and
                    ' the result is False.
                    If check_Registry(currentparent & regparent(i)) = False Then
                        If currentparent.Length = 0 Then
                            create_LoopRegistry("", regparent(i))
                        Else
                            create_LoopRegistry(currentparent.Substring(0, currentparent.Length - 1), regparent(i))
                        End If
                    End If
                    currentparent &= regparent(i) & "\"
                Next
                ' Removes the final backslash that the loop appended, giving the full key path to
                ' open.
                currentparent = currentparent.Substring(0, Len(currentparent) - 1)
                Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & currentparent, True)
                    rkey.SetValue(KeyName, DefaultValue)
                End Using
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function set_regvalue(ByVal parent As String, ByVal KeyName As String, ByVal value As String) As Boolean
        Try
            Using rkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & parent, True)
                ' No keys are created here; a missing parent makes rkey Nothing, and the call
                ' fails into the Catch.
                rkey.SetValue(KeyName, value)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
