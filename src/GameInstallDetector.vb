' Collects game install folders from five launchers by probing fixed default locations on drive C
' and the registry, and tags each folder with a launcher label. GetAllGameInstalls runs each
' private probe in turn and joins their lists, so Steam entries come first and Battle.net entries
' last. Each probe catches its own exceptions and returns whatever it gathered before the failure,
' so one launcher's bad data does not stop the others. Nothing removes duplicate paths.
Imports System.IO
Imports Microsoft.Win32

Public Class GameInstallDetector

    ''' <summary>
    ''' Path is a directory that existed when it was found, and Launcher is the fixed label set by
    ''' whichever probe found it.
    ''' </summary>
    Public Class GameInstall
        Public Property Path As String
        Public Property Launcher As String
    End Class

    ''' <summary>
    ''' The order of these AddRange calls sets the order of the returned list.
    ''' </summary>
    Public Function GetAllGameInstalls() As List(Of GameInstall)
        Dim allInstalls As New List(Of GameInstall)

        allInstalls.AddRange(GetSteamInstalls())
        allInstalls.AddRange(GetEpicInstalls())
        allInstalls.AddRange(GetUbisoftInstalls())
        allInstalls.AddRange(GetEAInstalls())
        allInstalls.AddRange(GetBattleNetInstalls())

        Return allInstalls
    End Function

    Private Function GetSteamInstalls() As List(Of GameInstall)
        Dim list As New List(Of GameInstall)()
        Try
            Dim steamPath As String = "C:\Program Files (x86)\Steam"
            Dim libFolderPath As String = IO.Path.Combine(steamPath, "steamapps\libraryfolders.vdf")
            ' If the library list is missing, Steam contributes an empty list.
            If Not IO.File.Exists(libFolderPath) Then Return list

            Dim lines = IO.File.ReadAllLines(libFolderPath)
            For Each line In lines
                If line.Contains("""path""") Then
                    Try
                        ' A line such as "path" "D:\\Lib" splits on quotes into empty, path,
                        ' whitespace, D:\\Lib and empty, so index 3 holds the value. Replace then
                        ' collapses the escaped backslashes to give D:\Lib. A line with too few
                        ' quotes throws here, and the inner Catch skips only that line.
                        Dim libraryPath = line.Split(""""c)(3).Replace("\\", "\")
                        Dim steamApps = IO.Path.Combine(libraryPath, "steamapps")
                        If IO.Directory.Exists(steamApps) Then
                            For Each acf In IO.Directory.GetFiles(steamApps, "appmanifest_*.acf")
                                Try
                                    Dim contents = IO.File.ReadAllText(acf)
                                    ' This captures the folder name from a line such as
                                    ' "installdir" "Portal 2". The game path is then built under
                                    ' that library's steamapps\common folder and is kept only if
                                    ' it exists.
                                    Dim match = Text.RegularExpressions.Regex.Match(contents, """installdir""\s*""([^""]+)""")
                                    If match.Success Then
                                        Dim folder = match.Groups(1).Value
                                        Dim gamePath = IO.Path.Combine(libraryPath, "steamapps\common", folder)
                                        If IO.Directory.Exists(gamePath) Then
                                            list.Add(New GameInstall With {.Path = gamePath, .Launcher = "Steam"})
                                        End If
                                    End If
                                Catch
                                    ' Ignore individual file parsing errors
                                End Try
                            Next
                        End If
                    Catch
                        ' Ignore line parsing errors
                    End Try
                End If
            Next
        Catch
            ' Ignore all Steam detection errors
        End Try
        Return list
    End Function

    Private Function GetEpicInstalls() As List(Of GameInstall)
        Dim list As New List(Of GameInstall)()
        Try
            Dim manifestsFolder As String = "C:\ProgramData\Epic\EpicGamesLauncher\Data\Manifests"
            If Not IO.Directory.Exists(manifestsFolder) Then Return list

            For Each file In IO.Directory.GetFiles(manifestsFolder, "*.item")
                Try
                    Dim contents = IO.File.ReadAllText(file)
                    ' This captures the InstallLocation string from the manifest text. The
                    ' captured value is used as written, and it is kept only if Directory.Exists
                    ' accepts it.
                    Dim match = Text.RegularExpressions.Regex.Match(contents, """InstallLocation""\s*:\s*""([^""]+)""")
                    If match.Success Then
                        Dim installDir = match.Groups(1).Value
                        If IO.Directory.Exists(installDir) Then
                            list.Add(New GameInstall With {.Path = installDir, .Launcher = "Epic Games"})
                        End If
                    End If
                Catch
                    ' Ignore file parsing errors
                End Try
            Next
        Catch
            ' Ignore all Epic detection errors
        End Try
        Return list
    End Function

    Private Function GetUbisoftInstalls() As List(Of GameInstall)
        Dim list As New List(Of GameInstall)
        Try
            Dim configFile As String = "C:\Program Files (x86)\Ubisoft\Ubisoft Game Launcher\cache\configuration\configurations"
            If File.Exists(configFile) Then
                For Each line In File.ReadAllLines(configFile)
                    ' Any line that mentions install in any letter case and contains ":\" is a
                    ' candidate. The whole trimmed line, with all double quotes removed, is
                    ' treated as the path, so it is added only when that entire text names an
                    ' existing directory.
                    If line.ToLower().Contains("install") AndAlso line.Contains(":\") Then
                        Dim q = line.Trim().Replace("""", "")
                        If Directory.Exists(q) Then
                            list.Add(New GameInstall With {.Path = q, .Launcher = "Ubisoft"})
                        End If
                    End If
                Next
            End If
        Catch
            ' Ignore Ubisoft detection errors
        End Try
        Return list
    End Function

    Private Function GetEAInstalls() As List(Of GameInstall)
        Dim list As New List(Of GameInstall)
        Try
            ' Each subkey under this key is read for an "Install Dir" value. If the base key is
            ' absent, EA contributes an empty list. Subkeys that are missing or have no value are
            ' skipped.
            Dim baseKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\EA Games")
            If baseKey IsNot Nothing Then
                For Each subName In baseKey.GetSubKeyNames()
                    Try
                        Dim subKey As RegistryKey = baseKey.OpenSubKey(subName)
                        If subKey IsNot Nothing Then
                            Dim val = subKey.GetValue("Install Dir")
                            If val IsNot Nothing Then
                                Dim q = val.ToString()
                                If Directory.Exists(q) Then
                                    list.Add(New GameInstall With {.Path = q, .Launcher = "EA"})
                                End If
                            End If
                        End If
                    Catch
                        ' Ignore individual registry key errors
                    End Try
                Next
            End If
        Catch
            ' Ignore EA detection errors
        End Try
        Return list
    End Function

    Private Function GetBattleNetInstalls() As List(Of GameInstall)
        Dim list As New List(Of GameInstall)
        Try
            ' No Battle.net data is read. Top-level folders of both Program Files roots are
            ' matched by name alone.
            Dim commonDirs As String() = {"C:\Program Files (x86)\", "C:\Program Files\"}
            For Each base In commonDirs
                If Directory.Exists(base) Then
                    For Each dirPath In Directory.GetDirectories(base)
                        Dim name = Path.GetFileName(dirPath).ToLower()
                        ' The match is a case-insensitive substring test. For example, "World of
                        ' Warcraft" lowercases to "world of warcraft", which contains "warcraft".
                        ' GetDirectories already returns only existing folders, so there is no
                        ' extra existence check.
                        If name.Contains("warcraft") OrElse name.Contains("diablo") OrElse name.Contains("overwatch") OrElse name.Contains("starcraft") Then
                            list.Add(New GameInstall With {.Path = dirPath, .Launcher = "Battle.net"})
                        End If
                    Next
                End If
            Next
        Catch
            ' Ignore Battle.net detection errors
        End Try
        Return list
    End Function

End Class
