' Keeps chromedriver.exe in the current directory matched to the installed Google Chrome.
' UpdateExe reads Chrome's version from the registry and the driver's version by running the
' driver. When they differ, it asks a version service for a matching driver release, then
' downloads and extracts it. The helpers split version strings, detect OS bitness and run the
' driver process. The only state they share is the driver file name and the current directory,
' where the zip is saved, extracted and deleted.
Imports System.Net
Imports System.IO.Compression
Imports Microsoft.Win32

Public Class ChromeDriverUpdate
    Private Const DriverName As String = "chromedriver.exe"
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Returns True when nothing needs updating or the new driver was extracted. Returns False only
    ''' when no matching driver version is found or the download or extraction fails.
    ''' </summary>
    Public Function UpdateExe() As Boolean

        Dim chromeVersion As String = getChromeVersion()    'Chromeのバージョンを調べる
        Dim driverVersion As String
        ' The existence check looks in the current directory, while runCmd starts the driver by
        ' its bare file name.
        If System.IO.File.Exists(System.Environment.CurrentDirectory & "\chromedriver.exe") Then
            driverVersion = runCmd(DriverName, "-v")    'chromedriverのバージョンを調べる
        Else
            driverVersion = ""
        End If


        ' A download happens only when a Chrome version is found and the full version strings differ
        ' exactly. If the driver file is missing, driverVersion is "", so any found Chrome version
        ' triggers a download. With no Chrome version found, the driver stays as it is.
        If chromeVersion = "" OrElse chromeVersion = driverVersion Then    'PCにあるものが最新の場合
            Return True
        End If

        chromeVersion = requestWebDriverVersion(chromeVersion)    'chromedriverに対応するバージョンで最新のものを調べる
        If chromeVersion = "" Then  '調べ方もわからなかったら
            Return False
        End If

        If downloadChromeDriver(chromeVersion) = False Then
            Return False
        End If
        Return True

    End Function

    Private Function downloadChromeDriver(ChromeVer As String) As Boolean
        Dim success As Boolean
        Dim downloadUrl As String = ""
        Dim zFileName As String = ""

        ' Majors below 115 use the old storage, which has only a win32 build. From 115 on, the OS
        ' bitness picks the win64 or win32 package.
        If toMajor(ChromeVer) < 115 Then
            ' The major version comes back as text and is converted to a number for the
            ' comparison, so "120.0.6099.109" gives 120 and takes the 64-bit or 32-bit branch.
            downloadUrl = Replace("https://chromedriver.storage.googleapis.com/{version}/chromedriver_win32.zip", "{version}", ChromeVer)
        ElseIf is64BitOS() Then
            downloadUrl = Replace("https://storage.googleapis.com/chrome-for-testing-public/{version}/win64/chromedriver-win64.zip", "{version}", ChromeVer)
        Else
            downloadUrl = Replace("https://edgedl.me.gvt1.com/edgedl/chrome/chrome-for-testing/{version}/win32/chromedriver-win32.zip", "{version}", ChromeVer)
        End If

        ' For ".../win64/chromedriver-win64.zip", pos is the last slash, so zFileName becomes
        ' "chromedriver-win64.zip", a path relative to the current directory.
        Dim pos As Integer = downloadUrl.LastIndexOf("/chromedriver")
        If pos < 0 Then
            Return False
        End If

        Try
            zFileName = downloadUrl.Substring(pos + 1)

            Using client As New WebClient
                client.DownloadFile(downloadUrl, zFileName)
            End Using

            Using za = ZipFile.OpenRead(zFileName)
                For Each ent In za.Entries
                    ' Only the first entry whose name contains the driver name is extracted. It is
                    ' written by its bare name into the current directory, dropping any folder in
                    ' the zip and overwriting an existing driver.
                    If ent.Name.Contains(DriverName) Then
                        ent.ExtractToFile(ent.Name, True)
                        success = True
                        ' Exit Try skips the success = False below and goes straight to Finally,
                        ' so success stays True.
                        Exit Try
                    End If
                Next
                success = False
            End Using

        Catch ex As Exception
            success = False
        Finally
            ' The zip is removed on every path, including after a failed download; File.Delete
            ' does not throw when the file is absent.
            IO.File.Delete(System.Environment.CurrentDirectory & "\" + zFileName)
        End Try

        Return success

    End Function

    Private Function requestWebDriverVersion(ChromeVer As String) As String
        Dim requestver As String = ""
        Dim api As String
        Dim client = CreateObject("MSXML2.ServerXMLHTTP")
        ' For "120.0.6099.109" the build is "120.0.6099", the key the old LATEST_RELEASE_ endpoint
        ' expects.
        Dim bver = ToBuild(ChromeVer)

        api = "https://chromedriver.storage.googleapis.com/LATEST_RELEASE_" & bver
        client.Open("GET", api, False)
        client.Send()
        If client.Status = 200 Then
            requestver = client.responseText
        Else
            ' The fallback accepts Chrome's own full version when that text appears anywhere in
            ' the JSON. Otherwise the empty result makes UpdateExe return False.
            api = "https://googlechromelabs.github.io/chrome-for-testing/latest-patch-versions-per-build.json"
            client.Open("GET", api, False)
            client.Send()
            If client.Status = 200 Then
                If client.responseText.IndexOf(ChromeVer) >= 0 Then
                    requestver = ChromeVer
                End If

            End If
        End If

        Return requestver

    End Function

    Private Function getChromeVersion() As String
        Dim wowNodeStr As String = String.Empty
        If Environment.Is64BitOperatingSystem Then
            wowNodeStr = "Wow6432Node\"    'x86
        End If
        Dim chromeKey As Microsoft.Win32.RegistryKey
        chromeKey = Registry.LocalMachine.OpenSubKey("Software\" & wowNodeStr & "Google\Update\Clients")

        If chromeKey Is Nothing Then
            chromeKey = Registry.CurrentUser.OpenSubKey("Software\" & wowNodeStr & "Google\Update\Clients")
        End If
        If chromeKey Is Nothing Then
            chromeKey = Registry.LocalMachine.OpenSubKey("Software\Google\Update\Clients")
        End If
        If chromeKey Is Nothing Then
            chromeKey = Registry.CurrentUser.OpenSubKey("Software\Google\Update\Clients")
        End If
        ' Only the first of the four keys that exists is searched; if Chrome is not listed there,
        ' the remaining locations are not tried.
        If (chromeKey IsNot Nothing) Then
            Dim subKeys As String() = chromeKey.GetSubKeyNames()
            For Each subKey As String In subKeys
                Dim name As Object = chromeKey.OpenSubKey(subKey).GetValue("name")
                Dim isChrome As Boolean = False
                If (name IsNot Nothing AndAlso Not IsDBNull(name)) Then
                    isChrome = name.ToString().Equals("Google Chrome", StringComparison.InvariantCultureIgnoreCase)
                End If
                If (isChrome) Then
                    ' "pv" holds the installed version string, which is compared directly with the
                    ' driver's reported version.
                    Return chromeKey.OpenSubKey(subKey).GetValue("pv").ToString()
                End If
            Next
        End If
        Return ""
    End Function

    Private Function is64BitOS() As Boolean
        Dim processor_architecture As String
        Dim wsh = CreateObject("WScript.Shell")
        processor_architecture = wsh.Environment("Process").Item("PROCESSOR_ARCHITECTURE")
        If InStr(processor_architecture, "64") = 0 Then
            ' A 32-bit process on 64-bit Windows sees "x86" in PROCESSOR_ARCHITECTURE, and the
            ' real architecture appears in PROCESSOR_ARCHITEW6432.
            processor_architecture = wsh.Environment("Process").Item("PROCESSOR_ARCHITEW6432")
        End If

        Return InStr(processor_architecture, "64") > 0

    End Function

    Private Function toMajor(Version As String) As String
        Dim vers As Object = Split(Version, ".")
        Return vers(0)
    End Function

    Private Function ToBuild(Version As String) As String
        Dim vers As Object = Split(Version, ".")
        ' The version needs at least three dot-separated parts; fewer raises an index error here.
        Return vers(0) & "." & vers(1) & "." & vers(2)
    End Function


    Private Function runCmd(ByVal chromeDriverPath As String, ByVal strcmd As String) As String
        Dim p As New Process(), retstr As String, words As String()

        With p.StartInfo
            .FileName = chromeDriverPath
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardInput = False
            .CreateNoWindow = True
            .Arguments = "/c " + strcmd
        End With

        p.Start()
        retstr = p.StandardOutput.ReadToEnd()   ' 標準出力の読み取り
        p.WaitForExit()
        p.Close()

        ' For output "ChromeDriver 120.0.6099.109 (abc)", the second space-separated word,
        ' "120.0.6099.109", is returned.
        words = retstr.Split(" ")
        Return words(1)

    End Function


End Class
