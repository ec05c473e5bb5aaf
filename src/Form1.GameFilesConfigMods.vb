' Two click handlers look up the game selected in Game_ListBox and pass a fixed location on disk
' to OpenFolderInExplorer: one handler opens configuration files and the other opens mod files.
' Each handler first sends an analytics event and then tests the selection against a run of
' independent If blocks. Each block compares against a different name, so at most one location is
' opened per click. A path is built either by joining one of the shared prefix fields
' (userprofile, localappdata or userappdataroaming) to a game-specific suffix, or from a Steam
' install path written out in full on drive C. Each handler also rewrites its own button's
' caption, and that caption stays until a later matching click changes it.
Imports System.Windows
Imports Microsoft.Win32
Imports System.Management
Imports System.Net.Mail
Imports System.Net.Http

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler uses one If block per supported game rather than an ElseIf chain, so every
    ''' comparison is evaluated on each click. No two blocks test the same name, so at most one
    ''' folder is opened. A selection that matches no name opens nothing and leaves the caption
    ''' unchanged; the analytics call is then the only effect.
    ''' </summary>
    Private Sub Config_Button_Click(sender As Object, e As EventArgs) Handles Config_Button.Click

        ' The event is sent before any game is matched, so it is recorded even when the selection
        ' matches no block or the CSGO branch stops for a missing ID.
        Analytics.SendEvent("Game Files - Config Files Button")

        ' Each test compares the list box text with a literal, so the list entry and the literal
        ' must be exactly equal; a renamed list entry falls through every block.
        If Game_ListBox.Text = "Battlefield 2042" Then

            Config_Button.Text = "Config files"
            ' The suffix carries its own leading backslash, so the prefix field is joined as is,
            ' with no separator added between the two parts.
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield 2042\settings\")

        End If

        If Game_ListBox.Text = "CSGO" Then

            ' CSGO configs sit under a per-account folder, so the Steam ID text is spliced into
            ' the path. Only an empty box is rejected; any other text is used as typed.
            If SteamID_TextBox.Text = "" Then

                ' After the message box, nothing is opened and Config_Button keeps its current
                ' caption.
                MessageBox.Show("Fill in Steam ID3 Textbox.", "Easy Game Utility", MessageBoxButtons.OK)

            Else

                Config_Button.Text = "Config files"
                OpenFolderInExplorer("C:\Program Files (x86)\Steam\userdata\" + SteamID_TextBox.Text + "\730\local\cfg\")

            End If

        End If

        If Game_ListBox.Text = "Call Of Duty MW2 / MW3 / Warzone" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Call of Duty\players\")

        End If

        If Game_ListBox.Text = "Diablo 4" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Diablo IV\")

        End If

        If Game_ListBox.Text = "Fortnite" Then

            Config_Button.Text = "Config files"
            ' Fortnite and many later titles are rooted in localappdata instead of userprofile.
            ' Which prefix a game uses is fixed inside its own block.
            OpenFolderInExplorer(localappdata + "\FortniteGame\Saved\Config\")

        End If

        If Game_ListBox.Text = "FIFA 23" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\FIFA 23\")

        End If

        If Game_ListBox.Text = "GTA V" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Rockstar Games\GTA V\")

        End If

        If Game_ListBox.Text = "Hogwarts Legacy" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Hogwarts Legacy\Saved\Config\WindowsNoEditor\")

        End If

        If Game_ListBox.Text = "Lego 2K Drive" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Artemis\Saved\Config\WindowsClient\")

        End If

        If Game_ListBox.Text = "Redfall" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Saved Games\Arkane Studios\Redfall\")

        End If

        If Game_ListBox.Text = "Star Wars Jedi Survivor" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\SwGame\Saved\Config\WindowsNoEditor\")

        End If

        If Game_ListBox.Text = "Valorant" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\VALORANT\Saved\Config\")

        End If

        If Game_ListBox.Text = "The Sims 4" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Electronic Arts\Sims 4\")

        End If

        If Game_ListBox.Text = "BattleBit Remastered" Then

            Config_Button.Text = "Config files"
            ' The argument names a single .ini file under userappdataroaming rather than a folder,
            ' and it goes to the same OpenFolderInExplorer call.
            OpenFolderInExplorer(userappdataroaming + "\BattleBitConfig.ini")

        End If

        If Game_ListBox.Text = "Madden 24" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Madden NFL 24\")

        End If

        If Game_ListBox.Text = "ARMORED CORE VI FIRES OF RUBICON" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userappdataroaming + "\ArmoredCore6\")

        End If

        If Game_ListBox.Text = "Starfield" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Starfield\")

        End If

        If Game_ListBox.Text = "The Crew Motorfest" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\TheCrewMotorfest\")

        End If

        If Game_ListBox.Text = "Payday 3" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\PAYDAY3\Saved\Config\WinGDK\")

        End If

        If Game_ListBox.Text = "FC 24" Then

            Config_Button.Text = "Config files"
            ' As with BattleBit, the path ends in a file name, fcsetup.ini, rather than a
            ' directory.
            OpenFolderInExplorer(userprofile + "\Documents\FC 24\fcsetup.ini")

        End If

        If Game_ListBox.Text = "Back 4 Blood" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Back4Blood\WinGDK\Saved\Config\WinGDK\")

        End If

        If Game_ListBox.Text = "Battlefield V" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield V\settings\")

        End If

        If Game_ListBox.Text = "Battlefield 4" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\Battlefield 4\settings\")

        End If

        If Game_ListBox.Text = "Elden Ring" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userappdataroaming + "\EldenRing\")

        End If

        If Game_ListBox.Text = "The Finals" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Discovery\Saved\Config\WindowsClient\")

        End If

        ' Both PalWorld entries share one config folder, so a single OrElse test covers them here.
        ' The mods handler tests them separately because their mod folders differ.
        If Game_ListBox.Text = "PalWorld Steam" OrElse Game_ListBox.Text = "PalWorld Xbox Version" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Pal\Saved\Config\Windows\")

        End If

        If Game_ListBox.Text = "Cyberpunk 2077" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\CD Projekt Red\Cyberpunk 2077\")

        End If

        If Game_ListBox.Text = "Hades II" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Saved Games\Hades II\")

        End If

        If Game_ListBox.Text = "Dota 2" Then

            Config_Button.Text = "Config files"
            ' Dota 2 uses the fixed Steam install path, so neither a Steam ID nor a prefix field
            ' is involved.
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\dota 2 beta\game\dota\cfg\")

        End If

        If Game_ListBox.Text = "PUBG" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\TslGame\Saved\Config\WindowsNoEditor\")

        End If

        If Game_ListBox.Text = "Naraka: Bladepoint" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\LocalLow\24Entertainment\Naraka\")

        End If

        If Game_ListBox.Text = "XDefiant" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\XDefiant\")

        End If

        If Game_ListBox.Text = "EA SPORTS FC 25" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\EA SPORTS FC 25\")

        End If

        If Game_ListBox.Text = "Satisfactory" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\FactoryGame\Saved\Config\")

        End If

        If Game_ListBox.Text = "Eternal Strands" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\EternalStrands\Saved\Config\Windows\")

        End If

        If Game_ListBox.Text = "Final Fantasy VII Rebirth" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\My Games\FINAL FANTASY VII REBIRTH\Saved\Config\WindowsNoEditor\")

        End If

        If Game_ListBox.Text = "Ninja Gaiden 2 Black" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\NINJAGAIDEN2BLACK\Saved\Config\Windows\")

        End If

        If Game_ListBox.Text = "Dynasty Warriors: Origins" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\KoeiTecmo\DYNASTY WARRIORS ORIGINS\Ini\")

        End If

        If Game_ListBox.Text = "Age of Darkness: Final Stand" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Achilles\Saved\Config\WindowsNoEditor\")

        End If

        If Game_ListBox.Text = "Atomic Heart" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\AtomicHeart\Saved\Config\")

        End If

        If Game_ListBox.Text = "Ender Magnolia: Bloom in the Mist" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\EnderMagnolia\Saved\Config\Windows\")

        End If

        If Game_ListBox.Text = "Sid Meier's Civilization VII" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Firaxis Games\Sid Meier's Civilization VII\")

        End If

        If Game_ListBox.Text = "Sniper Elite Resistance" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Sniper Elite Resistance\")

        End If

        If Game_ListBox.Text = "Kingdom Come: Deliverance II" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Saved Games\kingdomcome\profiles\default\")

        End If

        If Game_ListBox.Text = "Split Fiction" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\SplitFiction\")

        End If

        If Game_ListBox.Text = "Rise of the Ronin" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(userprofile + "\Documents\KoeiTecmo\Ronin\")

        End If

        If Game_ListBox.Text = "Sniper Elite 5" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Sniper Elite 5\")

        End If

        ' The Xbox entry opens the same localappdata folder as the entry above but has its own
        ' block, because each list name needs an exact match of its own.
        If Game_ListBox.Text = "Sniper Elite 5 Xbox Version" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Sniper Elite 5\")

        End If

        If Game_ListBox.Text = "InZOI" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\BlueClient\Saved\Config\Windows\")

        End If

        If Game_ListBox.Text = "Atomfall" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\Atomfall\")

        End If

        If Game_ListBox.Text = "RuneScape: Dragonwilds" Then

            Config_Button.Text = "Config files"
            OpenFolderInExplorer(localappdata + "\RSDragonwilds\Saved\Config\")

        End If

        If Game_ListBox.Text = "The Elder Scrolls IV: Oblivion Remastered" Then

            Config_Button.Text = "Config files"
            ' This is the last block. A new game is added by appending another If block with its
            ' exact list name, and the mods handler needs a separate entry because the two
            ' handlers keep independent name lists.
            OpenFolderInExplorer(userprofile + "\Documents\My Games\Oblivion Remastered\Saved\Config\")

        End If

    End Sub

    ''' <summary>
    ''' The handler follows the same one-block-per-game pattern as the config handler. Games with no
    ''' known mod folder only get the caption "No mod files found" and open nothing. Games that have
    ''' a config entry but none here, such as Starfield, fall through every block, so the caption
    ''' keeps whatever the last matching click set.
    ''' </summary>
    Private Sub Mods_Button_Click(sender As Object, e As EventArgs) Handles Mods_Button.Click

        ' The event is logged before matching and uses a different event name from the config
        ' handler's.
        Analytics.SendEvent("Game Files - Mod Files Button")

        ' This branch changes the caption only and opens no folder, so the button text is the only
        ' feedback for this game.
        If Game_ListBox.Text = "Battlefield 2042" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "CSGO" Then

            Mods_Button.Text = "Mod files"
            ' The path points at the game's install directory under the fixed Steam root rather
            ' than at a per-account folder, so, unlike the CSGO config branch, no Steam ID is
            ' needed.
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Counter-Strike Global Offensive\csgo\")

        End If

        If Game_ListBox.Text = "Call Of Duty MW2 / MW3 / Warzone" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Diablo 4" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Fortnite" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "FIFA 23" Then

            Mods_Button.Text = "Mod files"
            ' For FIFA 23, the mod location is the settings subfolder of the same Documents folder
            ' that the config handler opens.
            OpenFolderInExplorer(userprofile + "\Documents\FIFA 23\settings\")

        End If

        If Game_ListBox.Text = "GTA V" Then

            Mods_Button.Text = "Mod files"
            ' GTA V, Hogwarts Legacy, Jedi Survivor and Elden Ring all resolve their mod folders
            ' inside the Steam install tree on drive C, not under any prefix field.
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Grand Theft Auto V\mods\")

        End If

        If Game_ListBox.Text = "Hogwarts Legacy" Then

            Mods_Button.Text = "Mod files"
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Hogwarts Legacy\Phoenix\Content\Paks\")

        End If

        If Game_ListBox.Text = "Lego 2K Drive" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Redfall" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Star Wars Jedi Survivor" Then

            Mods_Button.Text = "Mod files"
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Jedi Survivor\SwGame\Content\Paks\")

        End If

        If Game_ListBox.Text = "Valorant" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "The Sims 4" Then

            Mods_Button.Text = "Mod files"
            ' The Sims 4 mod folder is the Mods subfolder of the folder that the config handler
            ' opens for the same game.
            OpenFolderInExplorer(userprofile + "\Electronic Arts\Sims 4\Mods\")

        End If

        If Game_ListBox.Text = "BattleBit Remastered" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Back 4 Blood" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Battlefield V" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Battlefield 4" Then

            Mods_Button.Text = "No mod files found"

        End If

        If Game_ListBox.Text = "Elden Ring" Then

            Mods_Button.Text = "Mod files"
            OpenFolderInExplorer("C:\Program Files (x86)\steam\steamapps\common\Elden Ring\game\mods\")

        End If

        If Game_ListBox.Text = "The Finals" Then

            Mods_Button.Text = "No mod files found"

        End If

        ' The two PalWorld entries share a config folder but not a mod folder, so here they are
        ' tested in separate blocks. The Steam copy uses its install tree, next to the Win64
        ' binaries.
        If Game_ListBox.Text = "PalWorld Steam" Then

            Mods_Button.Text = "Mod files"
            OpenFolderInExplorer("C:\Program Files (x86)\Steam\steamapps\common\Palworld\Pal\Binaries\Win64\Mods\")

        End If

        If Game_ListBox.Text = "PalWorld Xbox Version" Then

            Mods_Button.Text = "Mod files"
            ' The Xbox copy's mod path is under localappdata, inside the Pal\Saved\Config tree,
            ' one level below the WinGDK folder.
            OpenFolderInExplorer(localappdata + "\Pal\Saved\Config\WinGDK\Mods\")

        End If

    End Sub

End Class
