' Lets the user pick games in Game_CheckedListBox and then either preview or clear a fixed set of
' cache, log and crash-dump folders for each game. The two button handlers walk the same games in
' the same order. Each one looks up a game by name prefix in the list, and for every checked game
' it passes each of that game's folder paths to a helper: AnalyzeFolderContents for the preview
' button, or DeleteFolderContents for the clean button after a Yes/No confirmation. Paths are
' built from the form's userprofile and localappdata fields or written out as absolute paths. Each
' handler holds its own copy of every path list, so the analyze output only matches what clean
' touches while the two copies stay identical.
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Management
Imports System.Net.Http

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the per-game blocks in a fixed sequence, Battlefield 2042 first and XDefiant last,
    ''' whatever order the items have in the list box. Each block stands alone, so an unchecked or
    ''' missing game is skipped without affecting the others.
    ''' </summary>
    Private Sub Clean_Game_Files_Button_Click(sender As Object, e As EventArgs) Handles Clean_Game_Files_Button.Click

        'Variables
        Dim warningresult As DialogResult = MessageBox.Show("Before cleaning junk files run an analyze to ensure you are happy with the files that will be removed. It might also be worth backing up the games saved data for the games you have selected to clean. Would you like to proceed with cleaning your games junk files?", "Easy Gamer Utility", MessageBoxButtons.YesNo)

        ' Every cleaning step sits inside this test, so any answer other than Yes leaves all
        ' folders untouched. The prompt appears even when no game is checked.
        If warningresult = DialogResult.Yes Then

            'Battlefield 2042
            Dim bf2042index As Integer = Game_CheckedListBox.FindString("Battlefield 2042")
            ' FindString returns the index of the first item whose text starts with the given
            ' string, ignoring case, or -1 when none does. AndAlso matters here because
            ' GetItemChecked(-1) would throw, and the short-circuit stops a renamed or missing
            ' list item from crashing the handler. For example, if "Battlefield 2042" is item 0,
            ' FindString gives 0 and the block runs only when that box is ticked.
            If bf2042index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(bf2042index) Then

                ' Both entries are built on userprofile, so they resolve under whatever value that
                ' form field holds at click time. Any entry added here must also be added to the
                ' matching list in the analyze handler, or the preview will not show it.
                Dim bf2042paths As New List(Of String) From {
                    userprofile & "\Documents\Battlefield 2042\cache",
                    userprofile & "\Documents\Battlefield 2042\CrashDumps"
                }

                For Each bf2042path As String In bf2042paths
                    ' Called once per path, in list order. The loop has no error handling of its
                    ' own, so whether a missing folder or a locked file stops the remaining paths
                    ' depends entirely on DeleteFolderContents.
                    DeleteFolderContents(bf2042path)
                Next

            End If

            'CSGO
            Dim csgoindex As Integer = Game_CheckedListBox.FindString("CSGO")
            ' Because matching is by prefix, an item such as "CSGO Legacy" would also satisfy this
            ' lookup, and the first such item in the list decides whether this block runs.
            If csgoindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(csgoindex) Then

                ' Unlike most entries, this path is absolute rather than built from userprofile or
                ' localappdata, so it only reaches an install under that exact folder on drive C.
                Dim csgopaths As New List(Of String) From {
                    "C:\Program Files (x86)\Steam\steamapps\common\Counter-Strike Global Offensive\csgo\cache"
                }

                For Each csgopath As String In csgopaths
                    DeleteFolderContents(csgopath)
                Next

            End If

            'COD MW2 / MW3 / Warzone
            Dim codindex As Integer = Game_CheckedListBox.FindString("COD MW2 / MW3 / Warzone")
            ' The slashes and spaces are matched literally, so the list item must begin with
            ' exactly "COD MW2 / MW3 / Warzone", ignoring case, for this block to run.
            If codindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(codindex) Then

                ' Covers two install roots with the same three subfolders under each. A root that
                ' does not exist on the machine is still passed to the helper, so the helper has
                ' to cope with absent folders.
                Dim codpaths As New List(Of String) From {
                    "C:\Program Files (x86)\Call of Duty\_retail_\shadercache",
                    "C:\Program Files (x86)\Call of Duty\_retail_\telescopeCache",
                    "C:\Program Files (x86)\Call of Duty\_retail_\xpak_cache",
                    "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\shadercache",
                    "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\telescopeCache",
                    "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\xpak_cache"
                }

                For Each codpath As String In codpaths
                    DeleteFolderContents(codpath)
                Next

            End If

            'Fortnite
            Dim fortniteindex As Integer = Game_CheckedListBox.FindString("Fortnite")
            ' If "Fortnite" is not in the list, FindString gives -1 and the whole block is skipped
            ' silently, with no message to the user.
            If fortniteindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fortniteindex) Then

                ' A single-entry list keeps the same loop shape as the other games, so adding a
                ' second folder means only adding a line here and in the analyze handler.
                Dim fortnitepaths As New List(Of String) From {
                    localappdata & "\FortniteGame\Saved\Logs"
                }

                For Each fortnitepath As String In fortnitepaths
                    DeleteFolderContents(fortnitepath)
                Next

            End If

            'FIFA 23
            Dim fifa23index As Integer = Game_CheckedListBox.FindString("FIFA 23")
            ' "FIFA 23" and "FC 24" start differently, so ticking one never triggers the other's
            ' block.
            If fifa23index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fifa23index) Then

                ' This list reaches only the httpcache folder inside twinkle_temp, while the FC 24
                ' list further down passes twinkle_temp itself.
                Dim fifa23paths As New List(Of String) From {
                    userprofile & "\Documents\FIFA 23\CrashDumps",
                    userprofile & "\Documents\FIFA 23\dumps",
                    userprofile & "\Documents\FIFA 23\twinkle_temp\httpcache",
                    userprofile & "\Documents\FIFA 23\filesystemcache"
                }

                For Each fifa23path As String In fifa23paths
                    DeleteFolderContents(fifa23path)
                Next

            End If

            'GTA V
            Dim gtavindex As Integer = Game_CheckedListBox.FindString("GTA V")
            ' The search text "GTA V" would also match any longer item that starts with it,
            ' because FindString compares prefixes only.
            If gtavindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(gtavindex) Then

                Dim gtavpaths As New List(Of String) From {
                    localappdata & "\Rockstar Games\GTAV\CrashLogs"
                }

                For Each gtavpath As String In gtavpaths
                    DeleteFolderContents(gtavpath)
                Next

            End If

            'Hogwarts Legacy
            Dim legacyindex As Integer = Game_CheckedListBox.FindString("Hogwarts Legacy")
            If legacyindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(legacyindex) Then

                ' Built on localappdata rather than userprofile, unlike the Battlefield and FIFA
                ' entries, so the two form fields must both be set before this handler is clicked.
                Dim legacypaths As New List(Of String) From {
                    localappdata & "\Hogwarts Legacy\Saved\Logs"
                }

                For Each legacypath As String In legacypaths
                    DeleteFolderContents(legacypath)
                Next

            End If

            'Valorant
            Dim valorantindex As Integer = Game_CheckedListBox.FindString("Valorant")
            If valorantindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(valorantindex) Then

                ' Three folders are passed one after another. If the helper fails on "Crashes",
                ' the loop does not catch it, so the Logs and webcache entries may never be
                ' reached.
                Dim valorantpaths As New List(Of String) From {
                    localappdata & "\VALORANT\Saved\Crashes",
                    localappdata & "\VALORANT\Saved\Logs",
                    localappdata & "\VALORANT\Saved\webcache"
                }

                For Each valorantpath As String In valorantpaths
                    DeleteFolderContents(valorantpath)
                Next

            End If

            'The Sims 4
            Dim sims4index As Integer = Game_CheckedListBox.FindString("The Sims 4")
            ' The list item must start with "The Sims 4". An item named "Sims 4" would give -1
            ' here and be skipped.
            If sims4index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(sims4index) Then

                ' All three entries share the same parent folder under userprofile and differ only
                ' in the last folder name.
                Dim sims4paths As New List(Of String) From {
                    userprofile & "\Documents\Electronic Arts\The Sims 4\cache",
                    userprofile & "\Documents\Electronic Arts\The Sims 4\cachestr",
                    userprofile & "\Documents\Electronic Arts\The Sims 4\onlinethumbnailcache"
                }

                For Each sims4path As String In sims4paths
                    DeleteFolderContents(sims4path)
                Next

            End If

            'Madden 24
            Dim madden24index As Integer = Game_CheckedListBox.FindString("Madden 24")
            ' The list item text "Madden 24" differs from the folder name "Madden NFL 24" used
            ' below, so renaming one does not require renaming the other.
            If madden24index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(madden24index) Then

                Dim madden24paths As New List(Of String) From {
                    userprofile & "\Documents\Madden NFL 24\cache",
                    userprofile & "\Documents\Madden NFL 24\CrashDumps",
                    userprofile & "\Documents\Madden NFL 24\filesystemcache"
                }

                For Each madden24path As String In madden24paths
                    DeleteFolderContents(madden24path)
                Next

            End If

            'Starfield
            Dim starfieldindex As Integer = Game_CheckedListBox.FindString("Starfield")
            If starfieldindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(starfieldindex) Then

                ' This entry is the game's whole folder under localappdata rather than a named
                ' cache or log subfolder, so it is the broadest target any block passes to the
                ' helper.
                Dim starfieldpaths As New List(Of String) From {
                    localappdata & "\Starfield"
                }

                For Each starfieldpath As String In starfieldpaths
                    DeleteFolderContents(starfieldpath)
                Next

            End If

            'The Crew Motorfest
            Dim crewmotorfestindex As Integer = Game_CheckedListBox.FindString("The Crew Motorfest")
            ' Matched by the spaced name "The Crew Motorfest", while the folders below use
            ' "TheCrewMotorfest" with no spaces. The two strings are independent.
            If crewmotorfestindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(crewmotorfestindex) Then

                Dim crewmotorfestpaths As New List(Of String) From {
                    userprofile & "\Documents\TheCrewMotorfest\Temp",
                    userprofile & "\Documents\TheCrewMotorfest\ProfileCache"
                }

                For Each crewmotorfestpath As String In crewmotorfestpaths
                    DeleteFolderContents(crewmotorfestpath)
                Next

            End If

            'EA FC 24 (FIFA 24)
            Dim fc24index As Integer = Game_CheckedListBox.FindString("FC 24")
            ' The prefix "FC 24" is checked against the start of each item, so an item text such
            ' as "EA FC 24" would not match and this block would never run.
            If fc24index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fc24index) Then

                ' Passes twinkle_temp as a whole, a wider target than the FIFA 23 block, which
                ' reaches only its httpcache subfolder.
                Dim fc24paths As New List(Of String) From {
                    userprofile & "\Documents\FC 24\filesystemcache",
                    userprofile & "\Documents\FC 24\twinkle_temp"
                }

                For Each fc24path As String In fc24paths
                    DeleteFolderContents(fc24path)
                Next

            End If

            'Back 4 Blood
            Dim backfourbloodindex As Integer = Game_CheckedListBox.FindString("Back 4 Blood")
            If backfourbloodindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(backfourbloodindex) Then

                ' Both entries sit several levels deep under localappdata, and each is passed to
                ' the helper as its own path rather than through a shared parent.
                Dim backfourbloodpaths As New List(Of String) From {
                    localappdata & "\Back4Blood\WinGDK\Saved\Config\CrashReportClient",
                    localappdata & "\Back4Blood\WinGDK\Saved\Logs"
                }

                For Each backfourbloodpath As String In backfourbloodpaths
                    DeleteFolderContents(backfourbloodpath)
                Next

            End If

            'The Finals
            Dim finalsindex As Integer = Game_CheckedListBox.FindString("The Finals")
            If finalsindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(finalsindex) Then

                ' The list item is named "The Finals", but the folders sit under "Discovery". The
                ' checkbox text and the folder name are unrelated strings, so each must be kept
                ' correct on its own.
                Dim finalspaths As New List(Of String) From {
                       localappdata & "\Discovery\Saved\Config\CrashReportClient",
                       localappdata & "\Discovery\Saved\Logs"
                   }

                For Each finalspath As String In finalspaths
                    DeleteFolderContents(finalspath)
                Next

            End If

            'Pal World
            Dim palworldindex As Integer = Game_CheckedListBox.FindString("PalWorld")
            ' The search text is "PalWorld" with no space. An item shown as "Pal World" would not
            ' match, and the block would be skipped.
            If palworldindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(palworldindex) Then

                ' The folder name "webcache_4430" is matched exactly, so a folder with any other
                ' suffix is not reached.
                Dim palworldpaths As New List(Of String) From {
                       localappdata & "\Pal\Saved\Logs",
                       localappdata & "\Pal\Saved\webcache_4430"
                   }

                For Each palworldpath As String In palworldpaths
                    DeleteFolderContents(palworldpath)
                Next

            End If

            'Cyberpunk 2077
            Dim cyberpunkindex As Integer = Game_CheckedListBox.FindString("Cyberpunk 2077")
            If cyberpunkindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(cyberpunkindex) Then

                ' Only the cache folder is listed, so logs or other folders for this game are left
                ' alone by this block.
                Dim cyberpunkpaths As New List(Of String) From {
                       localappdata & "\CD Projekt Red\Cyberpunk 2077\cache"
                   }

                For Each cyberpunkpath As String In cyberpunkpaths
                    DeleteFolderContents(cyberpunkpath)
                Next

            End If

            'XDefiant
            Dim xdefiantindex As Integer = Game_CheckedListBox.FindString("XDefiant")
            ' The last block. After it the outer If ends, and the handler returns without telling
            ' the user how many folders were processed.
            If xdefiantindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(xdefiantindex) Then

                ' Four sibling folders under "My Games", each passed to the helper in the order
                ' written.
                Dim xdefiantpaths As New List(Of String) From {
                    userprofile & "\Documents\My Games\XDefiant\avatarscache",
                    userprofile & "\Documents\My Games\XDefiant\imagecache",
                    userprofile & "\Documents\My Games\XDefiant\profilepicturescache",
                    userprofile & "\Documents\My Games\XDefiant\ShaderCache"
                }

                For Each xdefiantpath As String In xdefiantpaths
                    DeleteFolderContents(xdefiantpath)
                Next

            End If

        End If

    End Sub


    ''' <summary>
    ''' Mirrors the clean handler block for block, but has no confirmation prompt and passes each
    ''' path to AnalyzeFolderContents instead. Keeping both handlers' game names and path lists in
    ''' step is what lets the analyze result predict what clean will touch.
    ''' </summary>
    Private Sub Analyze_Clean_Game_Files_Button_Click(sender As Object, e As EventArgs) Handles Analyze_Clean_Game_Files_Button.Click

        'Battlefield 2042
        Dim bf2042index As Integer = Game_CheckedListBox.FindString("Battlefield 2042")
        ' Same guarded lookup as in the clean handler: a -1 from FindString skips the block before
        ' GetItemChecked can be reached.
        If bf2042index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(bf2042index) Then

            ' Must match the Battlefield 2042 list in the clean handler entry for entry. An entry
            ' present in only one list would be analyzed but not cleaned, or cleaned without first
            ' being shown.
            Dim bf2042paths As New List(Of String) From {
                userprofile & "\Documents\Battlefield 2042\cache",
                userprofile & "\Documents\Battlefield 2042\CrashDumps"
            }

            For Each bf2042path As String In bf2042paths
                ' Called once per path in list order. What is reported, and how a missing folder
                ' is handled, is decided inside AnalyzeFolderContents.
                AnalyzeFolderContents(bf2042path)
            Next

        End If

        'CSGO
        Dim csgoindex As Integer = Game_CheckedListBox.FindString("CSGO")
        If csgoindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(csgoindex) Then

            ' The same absolute drive C path as in the clean handler, so an install on another
            ' drive or library folder is not analyzed either.
            Dim csgopaths As New List(Of String) From {
                "C:\Program Files (x86)\Steam\steamapps\common\Counter-Strike Global Offensive\csgo\cache"
            }

            For Each csgopath As String In csgopaths
                AnalyzeFolderContents(csgopath)
            Next

        End If

        'COD MW2 / MW3 / Warzone
        Dim codindex As Integer = Game_CheckedListBox.FindString("COD MW2 / MW3 / Warzone")
        If codindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(codindex) Then

            ' Both install roots are analyzed every time this game is checked, even when only one
            ' exists on the machine.
            Dim codpaths As New List(Of String) From {
                "C:\Program Files (x86)\Call of Duty\_retail_\shadercache",
                "C:\Program Files (x86)\Call of Duty\_retail_\telescopeCache",
                "C:\Program Files (x86)\Call of Duty\_retail_\xpak_cache",
                "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\shadercache",
                "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\telescopeCache",
                "C:\Program Files (x86)\Steam\steamapps\common\Call of Duty HQ\xpak_cache"
            }

            For Each codpath As String In codpaths
                AnalyzeFolderContents(codpath)
            Next

        End If

        'Fortnite
        Dim fortniteindex As Integer = Game_CheckedListBox.FindString("Fortnite")
        If fortniteindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fortniteindex) Then

            Dim fortnitepaths As New List(Of String) From {
                localappdata & "\FortniteGame\Saved\Logs"
            }

            For Each fortnitepath As String In fortnitepaths
                AnalyzeFolderContents(fortnitepath)
            Next

        End If

        'FIFA 23
        Dim fifa23index As Integer = Game_CheckedListBox.FindString("FIFA 23")
        If fifa23index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fifa23index) Then

            ' Four FIFA 23 folders, matching the clean handler's list in content and order.
            Dim fifa23paths As New List(Of String) From {
                userprofile & "\Documents\FIFA 23\CrashDumps",
                userprofile & "\Documents\FIFA 23\dumps",
                userprofile & "\Documents\FIFA 23\twinkle_temp\httpcache",
                userprofile & "\Documents\FIFA 23\filesystemcache"
            }

            For Each fifa23path As String In fifa23paths
                AnalyzeFolderContents(fifa23path)
            Next

        End If

        'GTA V
        Dim gtavindex As Integer = Game_CheckedListBox.FindString("GTA V")
        If gtavindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(gtavindex) Then

            Dim gtavpaths As New List(Of String) From {
                localappdata & "\Rockstar Games\GTAV\CrashLogs"
            }

            For Each gtavpath As String In gtavpaths
                AnalyzeFolderContents(gtavpath)
            Next

        End If

        'Hogwarts Legacy
        Dim legacyindex As Integer = Game_CheckedListBox.FindString("Hogwarts Legacy")
        If legacyindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(legacyindex) Then

            Dim legacypaths As New List(Of String) From {
                localappdata & "\Hogwarts Legacy\Saved\Logs"
            }

            For Each legacypath As String In legacypaths
                AnalyzeFolderContents(legacypath)
            Next

        End If

        'Valorant
        Dim valorantindex As Integer = Game_CheckedListBox.FindString("Valorant")
        If valorantindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(valorantindex) Then

            ' The three Valorant folders are analyzed in the same order the clean handler would
            ' pass them to its helper.
            Dim valorantpaths As New List(Of String) From {
                localappdata & "\VALORANT\Saved\Crashes",
                localappdata & "\VALORANT\Saved\Logs",
                localappdata & "\VALORANT\Saved\webcache"
            }

            For Each valorantpath As String In valorantpaths
                AnalyzeFolderContents(valorantpath)
            Next

        End If

        'The Sims 4
        Dim sims4index As Integer = Game_CheckedListBox.FindString("The Sims 4")
        If sims4index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(sims4index) Then

            Dim sims4paths As New List(Of String) From {
                userprofile & "\Documents\Electronic Arts\The Sims 4\cache",
                userprofile & "\Documents\Electronic Arts\The Sims 4\cachestr",
                userprofile & "\Documents\Electronic Arts\The Sims 4\onlinethumbnailcache"
            }

            For Each sims4path As String In sims4paths
                AnalyzeFolderContents(sims4path)
            Next

        End If

        'Madden 24
        Dim madden24index As Integer = Game_CheckedListBox.FindString("Madden 24")
        If madden24index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(madden24index) Then

            Dim madden24paths As New List(Of String) From {
                userprofile & "\Documents\Madden NFL 24\cache",
                userprofile & "\Documents\Madden NFL 24\CrashDumps",
                userprofile & "\Documents\Madden NFL 24\filesystemcache"
            }

            For Each madden24path As String In madden24paths
                AnalyzeFolderContents(madden24path)
            Next

        End If

        'Starfield
        Dim starfieldindex As Integer = Game_CheckedListBox.FindString("Starfield")
        If starfieldindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(starfieldindex) Then

            ' As in the clean handler, the whole Starfield folder under localappdata is the
            ' target, not a subfolder.
            Dim starfieldpaths As New List(Of String) From {
                localappdata & "\Starfield"
            }

            For Each starfieldpath As String In starfieldpaths
                AnalyzeFolderContents(starfieldpath)
            Next

        End If

        'The Crew Motorfest
        Dim crewmotorfestindex As Integer = Game_CheckedListBox.FindString("The Crew Motorfest")
        If crewmotorfestindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(crewmotorfestindex) Then

            Dim crewmotorfestpaths As New List(Of String) From {
                userprofile & "\Documents\TheCrewMotorfest\Temp",
                userprofile & "\Documents\TheCrewMotorfest\ProfileCache"
            }

            For Each crewmotorfestpath As String In crewmotorfestpaths
                AnalyzeFolderContents(crewmotorfestpath)
            Next

        End If

        'EA FC 24 (FIFA 24)
        Dim fc24index As Integer = Game_CheckedListBox.FindString("FC 24")
        If fc24index <> -1 AndAlso Game_CheckedListBox.GetItemChecked(fc24index) Then

            ' As in the clean handler, the whole twinkle_temp folder is analyzed here, not only an
            ' httpcache subfolder.
            Dim fc24paths As New List(Of String) From {
                userprofile & "\Documents\FC 24\filesystemcache",
                userprofile & "\Documents\FC 24\twinkle_temp"
            }

            For Each fc24path As String In fc24paths
                AnalyzeFolderContents(fc24path)
            Next

        End If

        'Back 4 Blood
        Dim backfourbloodindex As Integer = Game_CheckedListBox.FindString("Back 4 Blood")
        If backfourbloodindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(backfourbloodindex) Then

            Dim backfourbloodpaths As New List(Of String) From {
                localappdata & "\Back4Blood\WinGDK\Saved\Config\CrashReportClient",
                localappdata & "\Back4Blood\WinGDK\Saved\Logs"
            }

            For Each backfourbloodpath As String In backfourbloodpaths
                AnalyzeFolderContents(backfourbloodpath)
            Next

        End If

        'The Finals
        Dim finalsindex As Integer = Game_CheckedListBox.FindString("The Finals")
        If finalsindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(finalsindex) Then

            ' The "Discovery" folder names must stay identical to the clean handler's list for the
            ' preview to stay accurate.
            Dim finalspaths As New List(Of String) From {
                   localappdata & "\Discovery\Saved\Config\CrashReportClient",
                   localappdata & "\Discovery\Saved\Logs"
               }

            For Each finalspath As String In finalspaths
                AnalyzeFolderContents(finalspath)
            Next

        End If

        'Pal World
        Dim palworldindex As Integer = Game_CheckedListBox.FindString("PalWorld")
        If palworldindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(palworldindex) Then

            ' The exact "webcache_4430" name is repeated from the clean handler. Changing it in
            ' one place only would make the preview and the clean disagree.
            Dim palworldpaths As New List(Of String) From {
                   localappdata & "\Pal\Saved\Logs",
                   localappdata & "\Pal\Saved\webcache_4430"
               }

            For Each palworldpath As String In palworldpaths
                AnalyzeFolderContents(palworldpath)
            Next

        End If

        'Cyberpunk 2077
        Dim cyberpunkindex As Integer = Game_CheckedListBox.FindString("Cyberpunk 2077")
        If cyberpunkindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(cyberpunkindex) Then

            Dim cyberpunkpaths As New List(Of String) From {
                   localappdata & "\CD Projekt Red\Cyberpunk 2077\cache"
               }

            For Each cyberpunkpath As String In cyberpunkpaths
                AnalyzeFolderContents(cyberpunkpath)
            Next

        End If

        'XDefiant
        Dim xdefiantindex As Integer = Game_CheckedListBox.FindString("XDefiant")
        ' The last block. Nothing after the loop summarises the results, so any output the user
        ' sees comes from AnalyzeFolderContents itself.
        If xdefiantindex <> -1 AndAlso Game_CheckedListBox.GetItemChecked(xdefiantindex) Then

            Dim xdefiantpaths As New List(Of String) From {
                userprofile & "\Documents\My Games\XDefiant\avatarscache",
                userprofile & "\Documents\My Games\XDefiant\imagecache",
                userprofile & "\Documents\My Games\XDefiant\profilepicturescache",
                userprofile & "\Documents\My Games\XDefiant\ShaderCache"
            }

            For Each xdefiantpath As String In xdefiantpaths
                ' Called once for each of the four XDefiant folders, the same set the clean
                ' handler passes to DeleteFolderContents.
                AnalyzeFolderContents(xdefiantpath)
            Next

        End If

    End Sub


End Class
