''' <summary>
''' Builds one folder path per game when an instance is created and exposes each path as a
''' read-write string property. Most paths are formed by appending a fixed relative folder to one of
''' three base-folder values: userprofile, localappdata or userappdataroaming. A few paths are fixed
''' absolute locations. Three paths end with whatever Form1.SteamID_TextBox holds at that moment, so
''' the text box should be filled before the instance is created. Nothing is checked for existence;
''' the class only assembles strings for other code to read.
''' </summary>
Public Class GameSavePathsClass
    Public Sub New()
        ' Visual Basic identifiers are case-insensitive, so userprofile and UserProfile below name
        ' the same value, as do localappdata and LocalAppData. Each relative part starts with a
        ' backslash. A base without a trailing separator therefore gives a single separator, for
        ' example base & "\Documents\FIFA 23\" becomes base\Documents\FIFA 23\.
        CallOfDuty = userprofile & "\Documents\Call of Duty\players\"
        FIFA23 = userprofile & "\Documents\FIFA 23\"
        GTAV = userprofile & "\Documents\Rockstar Games\GTA V\Profiles\"
        HogwartsLegacy = localappdata & "\Hogwarts Legacy\Saved\SaveGames\"
        Lego2KDrive = userprofile & "\My Games\Artemis\Saved\SaveGames\"
        Redfall = userprofile & "\Saved Games\Arkane Studios\Redfall\"
        StarWarsJediSurvivor = userprofile & "\Saved Games\Respawn\JediSurvivor\"
        TheSims4 = userprofile & "\Documents\Electronic Arts\The Sims 4\Saves\"
        Madden24 = userprofile & "\Documents\Madden NFL 24\saves\"
        ' The text box is read only here in the constructor, so a later edit to the Steam ID does
        ' not change this property until a new instance is built. An empty text box leaves the
        ' path ending at "\ArmoredCore6\". Unlike most entries, this path has no trailing
        ' backslash after the ID.
        ARMOREDCOREVIFIRESOfRUBICON = userappdataroaming & "\ArmoredCore6\" & Form1.SteamID_TextBox.Text
        Starfield = userprofile & "\Documents\My Games\Starfield\Saves\"
        ' The Xbox build gets its own property under the Packages folder, separate from the
        ' Starfield path on the line above. Code wanting either save location must read both
        ' properties.
        StarfieldXboxVersion = LocalAppData & "\Packages\BethesdaSoftworks.ProjectGold_3275kfvn8vcwc\SystemAppData\wgs\"
        TheCrewMotorfest = userprofile & "\Documents\TheCrewMotorfest\"
        FC24 = userprofile & "\Documents\FC 24\settings\"
        BattlefieldV = userprofile & "\Documents\Battlefield V\"
        Battlefield4 = userprofile & "\Documents\Battlefield 4\"
        EldenRing = userappdataroaming & "\EldenRing\" & Form1.SteamID_TextBox.Text
        TheFinals = LocalAppData & "\Discovery\Saved\SaveGames\"
        PalWorld = localappdata & "\Pal\Saved\SaveGames\"
        Cyberpunk2077 = userprofile & "\Saved Games\CD Projekt Red\Cyberpunk 2077\"
        HadesII = UserProfile & "\Saved Games\Hades II\"
        ' This is an absolute path and ignores the profile bases. It stays the same for every user
        ' and Windows account.
        Dota2 = "C:\Program Files (x86)\Steam\steamapps\common\dota 2 beta\game\dota\replays\"
        XDefiant = UserProfile & "\Documents\My Games\XDefiant\Data\"
        EASPORTSFC25 = LocalAppData & "\EA SPORTS FC 25\"
        Satisfactory = LocalAppData & "\FactoryGame\Saved\SaveGames\"
        ' This is also a fixed absolute path rooted at c:\Steam, unlike the Program Files (x86)
        ' Steam root used for Dota2.
        BlackMythWukong = "c:\Steam\steamapps\common\BlackMythWukong\b1\Saved\"
        EternalStrands = LocalAppData & "\EternalStrands\Saved\SaveGames\"
        FinalFantasyVIIRebirth = UserProfile & "\Documents\My Games\FINAL FANTASY VII REBIRTH\Steam\"
        NinjaGaiden2Black = LocalAppData & "\NINJAGAIDEN2BLACK\Saved\SaveGames\"
        DynastyWarriorsOrigins = UserProfile & "\Documents\KoeiTecmo\DYNASTY WARRIORS ORIGINS\Saved\SaveGames\"
        AgeofDarknessFinalStand = UserProfile & "\Documents\My Games\AgeOfDarkness\Saves\"
        AtomicHeart = LocalAppData & "\AtomicHeart\Saved\SaveGames\"
        EnderMagnoliaBloomIntheMist = LocalAppData & "\EnderMagnolia\Saved\SaveGames\"
        SidMeiersCivilizationVII = UserProfile & "\Documents\My Games\Sid Meier's Civilization VII\Saves\"
        SniperEliteResistance = LocalAppData & "\Sniper Elite Resistance\PC_ProfileSaves\"
        ' As with the other Steam ID paths, the ID is appended with no separator after it. The
        ' value is captured once when the constructor runs.
        MarvelSpiderMan2 = UserProfile & "\Documents\Marvel's Spider-Man 2\" & Form1.SteamID_TextBox.Text
        KingdomComeDeliveranceII = UserProfile & "\Saved Games\kingdomcome2\saves\"
        SplitFiction = LocalAppData & "\SplitFiction\"
        RiseOftheRonin = UserProfile & "\Documents\KoeiTecmo\Ronin\Savedata\"
        SniperElite5 = LocalAppData & "\Sniper Elite 5\PC_ProfileSaves\"
        ' This Xbox package path is kept alongside SniperElite5, following the same pattern as the
        ' Starfield pair.
        SniperElite5XboxVersion = LocalAppData & "\Packages\Rebellion.52602B995C00E_2vbwqmt31j4mr\SystemAppData\wgs\"
        InZOI = UserProfile & "\My Documents\inZOI\SaveGames\"
        Atomfall = LocalAppData & "\Atomfall\PC_ProfileSaves\"
        RuneScapeDragonwilds = LocalAppData & "\RSDragonwilds\Saved\"
        TheElderScrollsIVOblivionRemastered = UserProfile & "\Documents\My Games\Oblivion Remastered\Saved\SaveGames\"
        DuneAwakening = LocalAppData & "\DuneSandbox\Saved\Cloud\"
        EldenRingNightreign = LocalAppData & "\Nightreign\"
        Battlefield6 = UserProfile & "\Documents\Battlefield 6\settings\"
        MafiaTheOldCountry = LocalAppData & "\Hangar 13 Games\Mafia The Old Country\SaveGames\"
        Grounded2 = UserProfile & "\Saved Games\Grounded2\"
        ' LocalLow is reached by appending "\AppData\LocalLow\" to the profile base rather than
        ' through a separate base value.
        NINJAGAIDENRagebound = UserProfile & "\AppData\LocalLow\The Game Kitchen\NINJA GAIDEN Ragebound\"
        KillingFloor3 = LocalAppData & "\Nightfall\Saved\SaveGames\"
        ' This is a fixed absolute path, and it is the one non-Steam-ID entry here with no
        ' trailing backslash. Code that appends file names must add the separator itself.
        EchoesoftheEnd = "C:\Program Files (x86)\Steam\steamapps\common\Echoes_of_the_End\TheDarken\Saved\SaveGames"
        ' This is the only non-Steam-ID path built on the roaming base.
        Warhammer40000DawnofWarDefinitiveEdition = userappdataroaming & "\Relic Entertainment\Dawn of War\Profiles\"
    End Sub


    ''' <summary>
    ''' These are auto-implemented properties with public setters, so any caller can overwrite a
    ''' path after construction. The constructor's values serve only as defaults.
    ''' </summary>
    Public Property CallOfDuty As String
    Public Property FIFA23 As String
    Public Property GTAV As String
    Public Property HogwartsLegacy As String
    Public Property Lego2KDrive As String
    Public Property Redfall As String
    Public Property StarWarsJediSurvivor As String
    Public Property TheSims4 As String
    Public Property Madden24 As String
    Public Property ARMOREDCOREVIFIRESOfRUBICON As String
    Public Property Starfield As String
    Public Property StarfieldXboxVersion As String
    Public Property TheCrewMotorfest As String
    Public Property FC24 As String
    Public Property BattlefieldV As String
    Public Property Battlefield4 As String
    Public Property EldenRing As String
    Public Property TheFinals As String
    Public Property PalWorld As String
    Public Property Cyberpunk2077 As String
    Public Property HadesII As String
    Public Property Dota2 As String
    Public Property XDefiant As String
    Public Property EASPORTSFC25 As String
    Public Property Satisfactory As String
    Public Property BlackMythWukong As String
    Public Property EternalStrands As String
    Public Property FinalFantasyVIIRebirth As String
    Public Property NinjaGaiden2Black As String
    Public Property DynastyWarriorsOrigins As String
    Public Property AgeofDarknessFinalStand As String
    Public Property AtomicHeart As String
    Public Property EnderMagnoliaBloomIntheMist As String
    Public Property SidMeiersCivilizationVII As String
    Public Property SniperEliteResistance As String
    Public Property MarvelSpiderMan2 As String
    Public Property KingdomComeDeliveranceII As String
    Public Property SplitFiction As String
    Public Property RiseOftheRonin As String
    Public Property SniperElite5 As String
    Public Property SniperElite5XboxVersion As String
    Public Property InZOI As String
    Public Property Atomfall As String

    Public Property RuneScapeDragonwilds As String

    Public Property TheElderScrollsIVOblivionRemastered As String

    Public Property DuneAwakening As String

    Public Property EldenRingNightreign As String

    Public Property Battlefield6 As String

    Public Property MafiaTheOldCountry As String

    Public Property Grounded2 As String

    Public Property NINJAGAIDENRagebound As String

    Public Property KillingFloor3 As String

    Public Property EchoesoftheEnd As String

    Public Property Warhammer40000DawnofWarDefinitiveEdition As String
End Class
