Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic

''' <summary>
''' Class to encrypt / decrypt strings and to manage ini and log files
''' </summary>
''' <remarks></remarks>
Public NotInheritable Class IniCipher

    ''' <summary>
    ''' A provider for all Cryptography functions using 3DES Algoritm
    ''' </summary>
    ''' <remarks></remarks>
    Private TripleDES As TripleDESCryptoServiceProvider

    ''' <summary>
    ''' Unlike the ANSI declares below, Encrypt and Decrypt are not limited to the code page,
    ''' because they encode text as UTF-16 before encrypting.
    ''' </summary>
    Dim fileName As String
    ''' <summary>
    ''' Holds the day as yyyyMMdd and names the daily settings folder. Only InitializeSettings sets
    ''' it, so call that before any method that builds a path.
    ''' </summary>
    Private ExecDate As String

    ''' <summary>
    ''' With Ansi, strings go to kernel32 in the system code page, so characters outside it may not
    ''' survive a write and a later read.
    ''' </summary>
    Public Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpKeyName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpString As String, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Init the class, creating a new 3DES Object and creating a new key based on the passphrase information
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(pKey As String)

        Me.TripleDES = New TripleDESCryptoServiceProvider()
        ' SHA-1 gives 20 bytes. The default 3DES key size is 192 bits, so GetKey pads the hash to
        ' 24 bytes with 4 trailing zero bytes.
        Me.TripleDES.Key = GetKey(pKey, Me.TripleDES.KeySize \ 8)
        ' The IV takes no input, so Decrypt needs only the password that Encrypt used. Equal text
        ' and password always give the same ciphertext.
        Me.TripleDES.IV = GetKey(String.Empty, Me.TripleDES.BlockSize \ 8)
    End Sub

    ''' <summary>
    ''' Get a key from a password
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetKey(Password As String, numBytesReturned As Integer) As Byte()

        ' This function will create a 3DES key from a string
        ' like "strength through unity" with fixed length

        ' Get a 20-byte key from the password
        Dim shaHasher As New SHA1CryptoServiceProvider()
        Dim shaKey As Byte()
        Dim pwBytes As Byte()
        pwBytes = Encoding.Unicode.GetBytes(Password)
        shaKey = shaHasher.ComputeHash(pwBytes)

        ' Resize to 8, 16 or 24 bytes for 3DES
        ReDim Preserve shaKey(numBytesReturned - 1)
        ' Returns 8 or 24-byte values
        Return shaKey
    End Function

    ''' <summary>
    ''' Encrypt a string and return the corresponding encrypted value
    ''' </summary>
    ''' <param name="Text">String to encrypt</param>
    ''' <returns>Encrypted string value</returns>
    ''' <remarks></remarks>
    Public Function Encrypt(Text As String) As String
        Dim plainBytes As Byte()
        Dim mStream As MemoryStream
        Dim encryptor As CryptoStream

        ' Encode and prepare it for cryptography
        plainBytes = Encoding.Unicode.GetBytes(Text)
        mStream = New MemoryStream()

        ' Get an encryptor from the TripleDES
        encryptor = New CryptoStream(mStream, Me.TripleDES.CreateEncryptor(), CryptoStreamMode.Write)

        ' Write it into the crypto stream
        encryptor.Write(plainBytes, 0, plainBytes.Length)
        ' Without this call the padded last block is never written, and the output is short by up
        ' to 8 bytes.
        encryptor.FlushFinalBlock()

        'Return the result to base64 string
        Return Convert.ToBase64String(mStream.ToArray())
    End Function

    ''' <summary>
    ''' Decrypt the string
    ''' </summary>
    ''' <param name="CipherText">Cipher text to decrypt</param>
    ''' <returns>String value decrypted</returns>
    ''' <remarks></remarks>
    Public Function Decrypt(CipherText As String) As String
        Dim cipherBytes As Byte()
        Dim mStream As MemoryStream
        Dim decryptor As CryptoStream

        'Read cipher text and load it to memory
        cipherBytes = Convert.FromBase64String(CipherText)
        mStream = New MemoryStream()

        ' Create a TripleDES decryptor
        decryptor = New CryptoStream(mStream, Me.TripleDES.CreateDecryptor(), CryptoStreamMode.Write)
        decryptor.Write(cipherBytes, 0, cipherBytes.Length)
        ' A wrong password or damaged data usually fails here with CryptographicException, because
        ' the padding check fails.
        decryptor.FlushFinalBlock()

        'Return result to a string
        Return Encoding.Unicode.GetString(mStream.ToArray())
    End Function

    ''' <summary>
    ''' Log extended messages and write them into WinAPI log
    ''' </summary>
    ''' <param name="pMsg">Message</param>
    ''' <remarks></remarks>
    Public Sub AppendLogLine(ByRef pMsg As String)

        ' Exceptions are swallowed, so a failed log write never reaches the caller.
        Try
            'Exit if no log path is set
            If Trim(CStr(ReadIniString(VB.LCase(My.Application.Info.AssemblyName), "winapipath", String.Empty))) = String.Empty Then Exit Sub
            ' File number 1 is fixed and AppendErrorLine uses it too, so two calls must not
            ' overlap. The path comes from winapipath in the daily ini.
            FileOpen(1, Trim(CStr(ReadIniString(VB.LCase(My.Application.Info.AssemblyName), "winapipath", String.Empty))), OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(1, Format(Now, "yyyyMMdd HH:mm:ss") & " [SNMP] - " & pMsg)

        Catch argExp As System.ArgumentNullException
        Catch ioExp As System.IO.IOException
        Catch sysExp As System.SystemException
        Finally
            'Close file
            FileClose(1)
        End Try

    End Sub

    ''' <summary>
    ''' Log extended error messages and write them into WinAPI log
    ''' </summary>
    ''' <param name="pMsg">Error message</param>
    ''' <remarks></remarks>
    Public Sub AppendErrorLine(ByRef pMsg As String)

        ' This writes the same line format as AppendLogLine, to the same file and under the same
        ' file number 1.
        Try
            'Exit if no log path is set
            If Trim(CStr(ReadIniString(VB.LCase(My.Application.Info.AssemblyName), "winapipath", String.Empty))) = String.Empty Then Exit Sub
            FileOpen(1, Trim(CStr(ReadIniString(VB.LCase(My.Application.Info.AssemblyName), "winapipath", String.Empty))), OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(1, Format(Now, "yyyyMMdd HH:mm:ss") & " [SNMP] - " & pMsg)
        Catch argExp As System.ArgumentNullException
        Catch ioExp As System.IO.IOException
        Catch sysExp As System.SystemException
        Finally
            'Close file
            FileClose(1)
        End Try

    End Sub

    ''' <summary>
    ''' Write a value to an ini file only if the key has no value yet
    ''' </summary>
    ''' <param name="Section">Section to write</param>
    ''' <param name="Key">Key to write</param>
    ''' <param name="Value">Value to write</param>
    ''' <param name="File">Ini file to manage</param>
    ''' <remarks></remarks>
    Public Sub ReadOrWriteIniValue(ByRef Section As String, ByRef Key As String, ByRef Value As String, ByRef File As String)

        Dim ReturnedString As String
        Dim intLength As Integer

        ' File is ByRef, so the caller's variable gets the resolved path.
        If File = String.Empty Then File = GetIniFilePath()

        ReturnedString = New String(Chr(0), 255)
        ' The 255-char buffer holds at most 254 chars of value, and longer values are cut off.
        intLength = GetPrivateProfileString(Section, Key, String.Empty, ReturnedString, 255, File)
        If intLength < 1 Then
            ReturnedString = String.Empty
        Else
            ReturnedString = VB.Left(ReturnedString, intLength)
        End If

        ' This writes when the key is missing or its value is empty, unlike EnsureIniValue.
        If ReturnedString = String.Empty Then
            WritePrivateProfileString(Section, Key, Value, File)
        End If

    End Sub

    ''' <summary>
    ''' Write a value to an ini file only if the key does not exist
    ''' </summary>
    ''' <param name="Section">Section to write</param>
    ''' <param name="Key">Key to write</param>
    ''' <param name="Value">Value to write</param>
    ''' <param name="File">Ini file to manage</param>
    ''' <remarks></remarks>
    Public Sub EnsureIniValue(ByRef Section As String, ByRef Key As String, ByRef Value As String, ByRef File As String)

        If File = String.Empty Then File = GetIniFilePath()

        ' A key that is present keeps its value, even when that value is empty.
        If Not IniKeyExists(Section, Key, File) Then
            WritePrivateProfileString(Section, Key, Value, File)
        End If

    End Sub

    ''' <summary>
    ''' Check if a key exists in a section of an ini file
    ''' </summary>
    ''' <param name="Section">Section to read</param>
    ''' <param name="Key">Key to look for</param>
    ''' <param name="File">Ini file name</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Function IniKeyExists(ByRef Section As String, ByRef Key As String, ByRef File As String) As Boolean

        Dim intLength As Integer
        Dim ReturnedString As String

        If File = String.Empty Then File = GetIniFilePath()

        'Read all keys of the section
        ReturnedString = New String(Chr(0), 32767)
        ' A Nothing key makes the API return every key name in the section, each ended by a null.
        ' For keys a and execpath the text is "a\0execpath\0".
        intLength = GetPrivateProfileString(Section, Nothing, String.Empty, ReturnedString, 32767, File)
        ReturnedString = VB.Left(ReturnedString, intLength)

        ' Wrapping the key in nulls stops a match on part of a longer name. The first name has no
        ' leading null, so it is checked at position 1.
        If InStr(ReturnedString, vbNullChar & Key & vbNullChar) = 0 Then
            If InStr(ReturnedString, Key & vbNullChar) = 1 Then
                Return True
            Else
                Return False
            End If
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Get execution path from file
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Function GetIniFilePath() As String

        Dim xExecPath As String
        Dim appPath As String
        Dim lenPath As Integer

        ' StartupPath may or may not end with a backslash, so one is added only when it is
        ' missing.
        If VB.Right(Application.StartupPath, 1) = "\" Then
            appPath = Application.StartupPath
        Else
            appPath = Application.StartupPath & "\"
        End If

        'Pick Directory
        appPath = appPath & Me.ExecDate & "\" & VB.LCase(My.Application.Info.AssemblyName) & ".ini"
        ' If file does not exists then proceed, else read the winapi path
        If VB.Dir(appPath) = String.Empty Then
            Return appPath
        End If

        xExecPath = New String(Chr(0), 255)
        ' An empty execpath leaves lenPath at 0 and keeps the default path.
        lenPath = GetPrivateProfileString(VB.LCase(My.Application.Info.AssemblyName), "execpath", String.Empty, xExecPath, 255, appPath)
        'Return 
        If lenPath > 0 Then appPath = VB.Left(xExecPath, lenPath)
        Return appPath

    End Function

    ''' <summary>
    ''' Create App Date and paths
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitializeSettings()

        'Create log path based on day
        Me.ExecDate = VB.Format(Now, "yyyyMMdd")
        Directory.CreateDirectory(Application.StartupPath & "\" & Me.ExecDate)

        ' ExecDate is set above because GetIniFilePath builds the dated path from it.
        Dim kbsPath, execPath As String

        'Create kbs path
        kbsPath = Application.StartupPath & "\" & VB.LCase(My.Application.Info.AssemblyName) & ".kbs"
        execPath = GetIniFilePath()
        ' kbspath is overwritten on every start. This write also lets the next call find the file
        ' and its execpath.
        WritePrivateProfileString(VB.LCase(My.Application.Info.AssemblyName), "kbspath", kbsPath, execPath)
        ' execpath is kept if it already has a value.
        ReadOrWriteIniValue(VB.LCase(My.Application.Info.AssemblyName), "execpath", execPath, String.Empty)

        'Make paths for winapi 
        EnsureIniValue(VB.LCase(My.Application.Info.AssemblyName), "winapipath", Application.StartupPath & "\" & Me.ExecDate & "\" & VB.LCase(My.Application.Info.AssemblyName) & ".log", String.Empty)

    End Sub

    ''' <summary>
    ''' Read ini file value of the corresponding string
    ''' </summary>
    ''' <param name="Section">Section to read</param>
    ''' <param name="Key">Key to Read</param>
    ''' <param name="File">Ini File name</param>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Public Function ReadIniString(ByRef Section As String, ByRef Key As String, ByRef File As String) As Object

        Dim ReturnedString As String
        Dim intLength As Integer

        If File = String.Empty Then File = GetIniFilePath()

        ReturnedString = New String(Chr(0), 255)
        intLength = GetPrivateProfileString(Section, Key, String.Empty, ReturnedString, 255, File)
        'Return result
        If intLength < 1 Then
            ReadIniString = String.Empty
        Else
            ReadIniString = VB.Left(ReturnedString, intLength)
        End If

    End Function

    ''' <summary>
    ''' Write a string value to an ini file
    ''' </summary>
    ''' <param name="Section">Section to write</param>
    ''' <param name="Key">Key to write</param>
    ''' <param name="Value">Value to write</param>
    ''' <param name="File">Ini file to manage</param>
    ''' <remarks></remarks>
    Public Sub WriteIniValue(ByRef Section As String, ByRef Key As String, ByRef Value As String, ByRef File As String)

        If File = String.Empty Then File = GetIniFilePath()

        ' Write in file keys and values info
        WritePrivateProfileString(Section, Key, Value, File)

    End Sub

End Class
