' Tests IniCipher's encrypt and decrypt round trip and its INI helpers: the settings file it
' writes into a folder named for today under the startup path, when a value gets written over, how
' keys are found, and the log it appends to. Each test gets a fresh random temp folder. Each test
' also starts and ends without today's dated folder, because InitializeSettings and AppendLogLine
' write there and one test's files would otherwise show up in the next.
Imports System.IO

Public Class IniCipherTests
    Implements IDisposable

    Private ReadOnly Cipher As New IniCipher("pass phrase")
    ''' <summary>
    ''' A random name under the system temp path. The constructor creates it and Dispose deletes it
    ''' with everything inside.
    ''' </summary>
    Private ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The lowercased assembly name of IniCipher is both the INI section and the base name of the
    ''' .ini, .kbs and .log files.
    ''' </summary>
    Private ReadOnly Section As String = GetType(IniCipher).Assembly.GetName().Name.ToLower()
    ''' <summary>
    ''' Eight digits, year then month then day. This names the folder InitializeSettings writes
    ''' into, and it begins each log line.
    ''' </summary>
    Private ReadOnly Today As String = Now.ToString("yyyyMMdd")
    Private ReadOnly Dated As String = Path.Combine(Application.StartupPath, Today)

    ' InitializeSettings writes under StartupPath (the test host's folder): each test starts
    ' without the dated folder, and it goes with the temp folder.
    Public Sub New()
        Directory.CreateDirectory(Temp)
        If Directory.Exists(Dated) Then Directory.Delete(Dated, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Temp, True)
        If Directory.Exists(Dated) Then Directory.Delete(Dated, True)
    End Sub

    <Fact>
    Public Sub EncryptThenDecrypt_GivesTheTextBack_AnotherPassPhraseFails()
        Dim secret = Cipher.Encrypt("Mot de passe: été")
        Assert.Equal("Mot de passe: été", Cipher.Decrypt(secret))
        ' A cipher built from another pass phrase must fail to read the text back; ThrowsAny
        ' accepts CryptographicException or any subtype of it.
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Function() New IniCipher("other").Decrypt(secret))
    End Sub

    <Fact>
    Public Sub InitializeSettings_WritesTheDatedIni_SecondRunKeepsExecpath()
        Dim ini = Path.Combine(Dated, Section & ".ini")
        ' Expected paths join StartupPath and each name with a backslash, not with Path.Combine.
        Dim start = Application.StartupPath & "\"
        Cipher.InitializeSettings()
        Dim lines = File.ReadAllLines(ini)
        ' A first run writes exactly these four lines in this order: the section header, kbspath
        ' beside the startup folder, then execpath and winapipath inside the dated folder.
        Assert.Equal({"[" & Section & "]", "kbspath=" & start & Section & ".kbs",
                      "execpath=" & start & Today & "\" & Section & ".ini",
                      "winapipath=" & start & Today & "\" & Section & ".log"}, lines)

        ' A set execpath stays, and names the INI that the next run writes to.
        Dim other = Temp & "\other.ini"
        ' Points execpath at a file in the temp folder, which Dispose removes with the rest.
        Cipher.WriteIniValue(Section, "execpath", other, ini)
        Cipher.InitializeSettings()
        Assert.Equal(other, Cipher.ReadIniString(Section, "execpath", ini))
        ' kbspath is read from the other file, which shows that the second run wrote its full
        ' settings there.
        Assert.Equal(start & Section & ".kbs", Cipher.ReadIniString(Section, "kbspath", other))
    End Sub

    <Fact>
    Public Sub IniValueRules()
        Dim ini = Temp & "\rules.ini"
        ' The lines end with LF only, and the reads below must still find each key.
        File.WriteAllText(Path.Combine(Temp, "rules.ini"), "[s]" & vbLf & "a=1" & vbLf & "empty=" & vbLf & "execpath=x" & vbLf)
        ' ReadOrWriteIniValue writes over a missing or empty value only.
        Cipher.ReadOrWriteIniValue("s", "a", "2", ini)
        Cipher.ReadOrWriteIniValue("s", "empty", "2", ini)
        Cipher.ReadOrWriteIniValue("s", "new", "2", ini)
        ' Expected: a keeps 1, while empty and new both get 2.
        Assert.Equal({"1", "2", "2"}, {"a", "empty", "new"}.Select(Function(k) CStr(Cipher.ReadIniString("s", k, ini))))
        ' EnsureIniValue writes over a missing key only; an empty one stays.
        Cipher.WriteIniValue("t", "blank", "", ini)
        ' An empty string leaves the key present but blank, so EnsureIniValue must keep it.
        Cipher.EnsureIniValue("t", "blank", "9", ini)
        Cipher.EnsureIniValue("t", "more", "9", ini)
        Assert.Equal({"", "9"}, {"blank", "more"}.Select(Function(k) CStr(Cipher.ReadIniString("t", k, ini))))
        ' IniKeyExists finds the first and a later key, not a tail of a longer name.
        Assert.True(Cipher.IniKeyExists("s", "a", ini))
        Assert.True(Cipher.IniKeyExists("s", "execpath", ini))
        ' path is the tail of execpath, so this check shows that lookup matches whole key names.
        Assert.False(Cipher.IniKeyExists("s", "path", ini))
    End Sub

    <Fact>
    Public Sub AppendLogLine_AppendsToWinapipath_WithoutOneWritesNothing()
        Dim log = Path.Combine(Dated, Section & ".log")
        Cipher.InitializeSettings()
        Cipher.AppendLogLine("one")
        Cipher.AppendLogLine("two")
        Dim lines = File.ReadAllLines(log)
        Assert.Equal(2, lines.Length)
        ' Each line is today, a two-digit time, the [SNMP] tag and the text. The first line is
        ' matched in full, the second only by its end.
        Assert.Matches("^" & Today & " \d\d:\d\d:\d\d \[SNMP\] - one$", lines(0))
        Assert.EndsWith(" [SNMP] - two", lines(1))

        File.Delete(log)
        ' After this call AppendLogLine must write nothing, so the log deleted just before must
        ' not come back.
        Cipher.WriteIniValue(Section, "winapipath", Nothing, "")
        Cipher.AppendLogLine("lost")
        Assert.False(File.Exists(log))
    End Sub
End Class
