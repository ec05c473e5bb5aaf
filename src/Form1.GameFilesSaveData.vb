' Handles the save-data button by comparing the game name shown in Game_ListBox against a fixed
' set of titles, then either opening that game's save folder through OpenFolderInExplorer or
' reporting on the button that none exists. Folder paths are built by appending a per-game suffix
' to the form-level values userprofile, localappdata or userappdataroaming, except for a few
' absolute install paths. For four titles the text of SteamID_TextBox is appended as the final
' folder name, so that box must be filled before clicking. Each title is tested by its own If
' rather than ElseIf, so every comparison runs on each click, but because the names are distinct
' exact strings, a given selection enters at most one block.
Imports System.Management
Imports System.Net.Http

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click of Save_Data_Button and leaves the button caption as the only lasting
    ''' state it changes. If the selected name matches none of the titles below, nothing is opened
    ''' and the caption keeps whatever an earlier click set.
    ''' </summary>
    Private Sub Save_Data_Button_Click(sender As Object, e As EventArgs) Handles Save_Data_Button.Click
        ' The analytics event is sent before any matching, so every click is counted, including
        ' clicks with no selection or with a title that has no save folder.
        Analytics.SendEvent("Game Files - Save Files Button")

        ' Titles with no known save location only change the caption to "No save data found" and
        ' open nothing.
        If Game_ListBox.Text = "Battlefield 2042" Then
            Save_Data_Button.Text = "No save data found"
        End If

        If Game_ListBox.Text = "CSGO" Then
            ' For this title an empty Steam ID only triggers the prompt, and a filled one only
            ' sets the caption, because no folder is opened in either case.
            If SteamID_TextBox.Text = "" Then
                MessageBox.Show("Fill in Steam ID3 Textbox.", "Easy Game Utility", MessageBoxButtons.OK)
            Else
                Save_Data_Button.Text = "No save data found"
            End If
        End If

        If Game_ListBox.Text = "Call Of Duty MW2 / MW3 / Warzone" Then
            Save_Data_Button.Text = "Saved data"
            ' The suffix starts with a backslash, so userprofile is expected to have no trailing
            ' separator; the trailing backslash here names the folder itself rather than a file.
            OpenFolderInExplorer(userprofile + "\Documents\Call of Duty\players\")
        End If
        If Game_ListBox.Text = "Diablo 4" Then
            Save_Data_Button.Text = "No save data found"
        End If


        If Game_ListBox.Text = "Fortnite" Then
            Save_Data_Button.Text = "No save data found"
        End If


        If Game_ListBox.Text = "FIFA 23" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\FIFA 23\")
        End If

        If Game_ListBox.Text = "GTA V" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\Rockstar Games\GTA V\Profiles\")
        End If

        If Game_ListBox.Text = "Hogwarts Legacy" Then
            Save_Data_Button.Text = "Saved data"
            ' Paths on localappdata follow the same rule, with the suffix supplying the leading
            ' backslash.
            OpenFolderInExplorer(localappdata + "\Hogwarts Legacy\Saved\SaveGames\")
        End If

        If Game_ListBox.Text = "Lego 2K Drive" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\My Games\Artemis\Saved\SaveGames\")
        End If

        If Game_ListBox.Text = "Redfall" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\Arkane Studios\Redfall\")
        End If

        If Game_ListBox.Text = "Star Wars Jedi Survivor" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\Respawn\JediSurvivor\")
        End If

        If Game_ListBox.Text = "Valorant" Then
            Save_Data_Button.Text = "No save data found"
        End If

        If Game_ListBox.Text = "The Sims 4" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Electronic Arts\Sims 4\Saves\")
        End If

        If Game_ListBox.Text = "BattleBit Remastered" Then
            Save_Data_Button.Text = "No save data found"
        End If

        If Game_ListBox.Text = "Madden 24" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\Madden NFL 24\saves\")
        End If

        If Game_ListBox.Text = "ARMORED CORE VI FIRES OF RUBICON" Then
            ' The caption is set before the Steam ID check, so it reads "Saved data" even when the
            ' prompt appears and nothing is opened.
            Save_Data_Button.Text = "Saved data"
            If SteamID_TextBox.Text = "" Then
                MessageBox.Show("Fill in Steam ID3 Textbox.", "Easy Game Utility", MessageBoxButtons.OK)
                ' Exit Sub ends the handler at once; no later block could match this title anyway,
                ' so skipping the rest changes nothing.
                Exit Sub
            End If
            ' The ID is appended with no trailing separator, so an ID of 12345 gives
            ' userappdataroaming + "\ArmoredCore6\12345", a folder named after the ID.
            OpenFolderInExplorer(userappdataroaming + "\ArmoredCore6\" + SteamID_TextBox.Text)
        End If
        If Game_ListBox.Text = "Starfield" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Starfield\Saves\")
        End If

        If Game_ListBox.Text = "Starfield Xbox Version" Then
            Save_Data_Button.Text = "Saved data"
            ' This is the per-package save area of the Xbox app under localappdata\Packages, so it
            ' is separate from the Steam version's path above.
            OpenFolderInExplorer(localappdata + "\Packages\BethesdaSoftworks.ProjectGold_3275kfvn8vcwc\SystemAppData\wgs\")
        End If
        If Game_ListBox.Text = "The Crew Motorfest" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\TheCrewMotorfest\")
        End If
        If Game_ListBox.Text = "FC 24" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\FC 24\settings\")
        End If
        If Game_ListBox.Text = "Back 4 Blood" Then
            Save_Data_Button.Text = "No save data found"
        End If
        If Game_ListBox.Text = "Battlefield V" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield V\")
        End If
        If Game_ListBox.Text = "Battlefield 4" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield 4\")
        End If
        If Game_ListBox.Text = "Elden Ring" Then
            Save_Data_Button.Text = "Saved data"
            ' Same order as the ARMORED CORE VI block: the caption is set first, then an empty ID
            ' stops the handler before any folder is opened.
            If SteamID_TextBox.Text = "" Then
                MessageBox.Show("Fill in Steam ID3 Textbox.", "Easy Game Utility", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' As above, the raw text of the box becomes the last folder name, with no trimming or
            ' validation.
            OpenFolderInExplorer(userappdataroaming + "\EldenRing\" + SteamID_TextBox.Text)
        End If
        If Game_ListBox.Text = "The Finals" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Discovery\Saved\SaveGames\")
        End If

        ' OrElse lets both store versions share one block, since they open the same localappdata
        ' folder.
        If Game_ListBox.Text = "PalWorld Steam" OrElse Game_ListBox.Text = "PalWorld Xbox Version" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Pal\Saved\SaveGames\")
        End If


        If Game_ListBox.Text = "Cyberpunk 2077" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\CD Projekt Red\Cyberpunk 2077\")
        End If
        If Game_ListBox.Text = "Hades II" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\Hades II\")
        End If
        If Game_ListBox.Text = "Dota 2" Then
            Save_Data_Button.Text = "Saved data"
            ' This path is absolute, not built from a profile value, so it points at the right
            ' folder only when Steam is installed in that default location.
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\dota 2 beta\game\dota\replays\")
        End If
        If Game_ListBox.Text = "PUBG" Then
            Save_Data_Button.Text = "No save data found"
        End If
        If Game_ListBox.Text = "Naraka: Bladepoint" Then
            Save_Data_Button.Text = "No save data found"
        End If
        If Game_ListBox.Text = "XDefiant" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\XDefiant\Data\")
        End If
        If Game_ListBox.Text = "EA SPORTS FC 25" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\EA SPORTS FC 25\")
        End If
        If Game_ListBox.Text = "Satisfactory" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\FactoryGame\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Black Myth Wukong" Then
            Save_Data_Button.Text = "Saved data"
            ' This is also an absolute path into a Steam library on drive C, so it does not follow
            ' a library placed anywhere else.
            OpenFolderInExplorer("c:\Steam\steamapps\common\BlackMythWukong\b1\Saved\")
        End If
        If Game_ListBox.Text = "Eternal Strands" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\EternalStrands\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Final Fantasy VII Rebirth" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\FINAL FANTASY VII REBIRTH\Steam\")
        End If
        If Game_ListBox.Text = "Ninja Gaiden 2 Black" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\NINJAGAIDEN2BLACK\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Dynasty Warriors: Origins" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\KoeiTecmo\DYNASTY WARRIORS ORIGINS\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Age of Darkness: Final Stand" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\AgeOfDarkness\Saves\")
        End If
        If Game_ListBox.Text = "Atomic Heart" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\AtomicHeart\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Ender Magnolia: Bloom in the Mist" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\EnderMagnolia\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Sid Meier's Civilization VII" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Sid Meier's Civilization VII\Saves\")
        End If
        If Game_ListBox.Text = "Sniper Elite Resistance" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Sniper Elite Resistance\PC_ProfileSaves\")
        End If
        If Game_ListBox.Text = "Marvel Spider-Man 2" Then
            Save_Data_Button.Text = "Saved data"
            ' Marvel Spider-Man 2 uses the same empty-ID guard, and on an empty box the handler
            ' exits with the caption already changed.
            If SteamID_TextBox.Text = "" Then
                MessageBox.Show("Fill in Steam ID3 Textbox.", "Easy Game Utility", MessageBoxButtons.OK)
                Exit Sub
            End If
            ' Here the ID is appended under Documents rather than a roaming folder, for example
            ' "\Documents\Marvel's Spider-Man 2\12345".
            OpenFolderInExplorer(userprofile + "\Documents\Marvel's Spider-Man 2\" + SteamID_TextBox.Text)
        End If
        If Game_ListBox.Text = "Kingdom Come: Deliverance II" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\kingdomcome2\saves\")
        End If
        If Game_ListBox.Text = "Split Fiction" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\SplitFiction\")
        End If
        If Game_ListBox.Text = "Rise of the Ronin" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\KoeiTecmo\Ronin\Savedata\")
        End If
        If Game_ListBox.Text = "Sniper Elite 5" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Sniper Elite 5\PC_ProfileSaves\")
        End If
        If Game_ListBox.Text = "Sniper Elite 5 Xbox Version" Then
            Save_Data_Button.Text = "Saved data"
            ' As with the Starfield Xbox entry, the Xbox version reads from its package folder
            ' under localappdata rather than the Steam path used just above.
            OpenFolderInExplorer(localappdata + "\Packages\Rebellion.52602B995C00E_2vbwqmt31j4mr\SystemAppData\wgs\")
        End If
        If Game_ListBox.Text = "InZOI" Then
            Save_Data_Button.Text = "Saved data"
            ' The suffix goes through "My Documents" directly under userprofile, unlike the other
            ' Documents paths in this handler.
            OpenFolderInExplorer(userprofile + "\My Documents\inZOI\SaveGames\")
        End If
        If Game_ListBox.Text = "Atomfall" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Atomfall\PC_ProfileSaves\")
        End If
        If Game_ListBox.Text = "RuneScape: Dragonwilds" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\RSDragonwilds\Saved\")
        End If
        If Game_ListBox.Text = "The Elder Scrolls IV: Oblivion Remastered" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Oblivion Remastered\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Dune: Awakening" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\DuneSandbox\Saved\Cloud\")
        End If
        If Game_ListBox.Text = "Elden Ring Nightreign" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Nightreign\")
        End If
        If Game_ListBox.Text = "Battlefield 6" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield 6\settings\")
        End If
        If Game_ListBox.Text = "Mafia The Old Country" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Hangar 13 Games\Mafia The Old Country\SaveGames\")
        End If
        If Game_ListBox.Text = "Grounded 2" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(userprofile + "\Saved Games\Grounded2\")
        End If
        If Game_ListBox.Text = "NINJA GAIDEN Ragebound" Then
            Save_Data_Button.Text = "Saved data"
            ' LocalLow is reached by appending AppData\LocalLow to userprofile, because none of
            ' the three base values points at it.
            OpenFolderInExplorer(userprofile + "\AppData\LocalLow\The Game Kitchen\NINJA GAIDEN Ragebound\")
        End If
        If Game_ListBox.Text = "Killing Floor 3" Then
            Save_Data_Button.Text = "Saved data"
            OpenFolderInExplorer(localappdata + "\Nightfall\Saved\SaveGames\")
        End If
        If Game_ListBox.Text = "Echoes of the End" Then
            Save_Data_Button.Text = "Saved data"
            ' An absolute Steam path, written without the trailing backslash that most other
            ' entries carry.
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Echoes_of_the_End\TheDarken\Saved\SaveGames")
        End If
        If Game_ListBox.Text = "Warhammer 40,000: Dawn of War - Definitive Edition" Then
            Save_Data_Button.Text = "Saved data"
            ' Roaming application data is used here, the same base as the two Steam-ID entries,
            ' but nothing from the text box is appended.
            OpenFolderInExplorer(userappdataroaming + "\Relic Entertainment\Dawn of War\Profiles\")
        End If
    End Sub

End Class
