Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Produces and checks license strings tied to the machine's hardware. GetID reads the processor ID
''' through WMI, falls back to the baseboard serial number, and wraps it in the Lsalt and Rsalt
''' fields before MD5 hashing. CheckID hashes the salts, key, license count, user ID and version the
''' same way and compares the result with the supplied key. Both methods format the 16 hash bytes as
''' 8 groups of 4 uppercase hex characters joined by 7 dashes, so changing either salt makes every
''' issued ID and key stop matching.
''' </summary>
Public Class ProCheck

    Dim Lsalt As String = "#1007#"
    Dim Rsalt As String = "!1137%"

    Public Function CheckID(ByVal Key As String, ByVal userId As String, ByVal License As Integer, ByVal Pkey As String, ByVal Proversion As String) As Boolean
        Dim utf8 As UTF8Encoding = New UTF8Encoding()
        Dim md5Hasher As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim hasBytes As Byte()
        Dim IDLic As String
        Dim hashByte As Byte
        Dim tady As System.Text.StringBuilder = New System.Text.StringBuilder()
        Dim c As Integer
        Dim z As Integer

        ' An empty Key or userId, or a License of zero or less, returns False without hashing.
        ' Pkey and Proversion are not checked here.
        If Len(Key) > 0 And Len(userId) > 0 And License > 0 Then

            ' The parts are joined in a fixed order with no separators, so the issuing side must
            ' join them in exactly the same order.
            IDLic = Lsalt & Key & License.ToString & userId & Rsalt & Proversion

            hasBytes = md5Hasher.ComputeHash(utf8.GetBytes(IDLic))
            For Each hashByte In hasBytes
                c += 1
                tady.Append(hashByte.ToString("x2").ToUpper)
                ' After every second byte a dash is added and c resets. Once z reaches 8, only the
                ' final group is left, so 16 bytes give 39 characters.
                If c = 2 Then
                    z += 1
                    If z < 8 Then
                        tady.Append("-")
                        c = 0
                    End If

                End If
            Next

            ' This is an exact, case-sensitive match, so Pkey must use uppercase hex and the
            ' dashes.
            If Pkey = tady.ToString Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If


    End Function

    Private Function CpuId() As String
        Dim computer As String = "."
        ' The "." computer name queries the local machine.
        Dim wmi = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
        Dim processors = wmi.ExecQuery("Select * from Win32_Processor")
        Dim cpu_ids As String = ""
        For Each cpu In processors
            cpu_ids = cpu_ids & ", " & cpu.ProcessorId
        Next

        ' Each ID was added with a leading ", ", so Substring(2) removes only the first one. With
        ' no processors the result stays empty.
        If cpu_ids.Length > 0 Then
            cpu_ids = cpu_ids.Substring(2)
        End If

        Return cpu_ids
    End Function

    Private Function SystemSerialNumber() As String
        Dim wmi = GetObject("WinMgmts:")
        Dim sid As String = ""
        Dim computers = wmi.InstancesOf("Win32_BaseBoard")
        Dim computer As Object
        For Each computer In computers
            sid &= ", " & computer.SerialNumber
        Next computer

        ' Get rid of the initial ", ".
        If sid.Length > 0 Then
            sid = sid.Substring(2)
        End If

        Return sid

    End Function

    ''' <summary>
    ''' Returns an empty string when neither the processor ID nor the board serial is available.
    ''' </summary>
    Private Function GetKey() As String
        Dim ID = CpuId()
        If Len(ID) > 0 Then
            Return ID
        Else
            ID = SystemSerialNumber()
            If Len(ID) > 0 Then
                Return ID
            Else
                Return ""
            End If
        End If

    End Function

    Public Function GetID() As String
        Dim ID As String = GetKey()

        ' With no hardware ID, GetID returns an empty string instead of a hash.
        If Len(ID) > 0 Then
            Return GetIDRegis(ID)
        Else
            Return ""
        End If

    End Function

    Private Function GetIDRegis(ByVal str As String) As String
        Dim res As String
        Dim utf8 As UTF8Encoding = New UTF8Encoding()
        Dim hasBytes As Byte()
        Dim hashByte As Byte
        Dim md5Hasher As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim tady As System.Text.StringBuilder = New System.Text.StringBuilder()
        Dim c As Integer
        Dim z As Integer

        ' Uses the same salts and formatting as CheckID, but hashes only the hardware ID.
        str = Lsalt & str & Rsalt
        hasBytes = md5Hasher.ComputeHash(utf8.GetBytes(str))

        For Each hashByte In hasBytes
            c += 1
            tady.Append(hashByte.ToString("x2").ToUpper)
            If c = 2 Then
                z += 1
                If z < 8 Then
                    tady.Append("-")
                    c = 0
                End If
            End If
        Next

        res = tady.ToString

        res = res
        Return res
    End Function

End Class
