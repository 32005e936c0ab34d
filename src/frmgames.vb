''' <summary>
''' Five list boxes each pick a game by the text shown for the selected item. Each handler sends
''' that choice to one of two displays on the default Form1 instance: either an address passed to
''' wb1.Navigate or an address assigned to sf1.Movie. Every handler runs an If/ElseIf chain of exact
''' text matches that fills the shared fields sturl and sturlf, copies the matched text into
''' Form1.lblinfo and shows wb1 only when sturl holds the address. After the chain, every handler
''' calls Navigate and then assigns Movie, in that order. The fields are shared by all handlers and
''' kept between events, so a text that matches no branch reuses whatever the last matched selection
''' in any list stored.
''' </summary>
Public Class frmgames

    ''' <summary>
    ''' Address handed to Form1.wb1.Navigate at the end of every selection handler. Every matched
    ''' branch sets one field to an address and the other to "", so at most one of sturl and sturlf
    ''' carries an address after a match.
    ''' </summary>
    Private sturl As String
    ''' <summary>
    ''' Address assigned to Form1.sf1.Movie after every selection. Like sturl, it belongs to the
    ''' form rather than to one handler, so its value outlives the list that set it and is replayed
    ''' by any later handler whose text matches nothing.
    ''' </summary>
    Private sturlf As String

    Private Sub lstclassics_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstclassics.DoubleClick

    End Sub

    ''' <summary>
    ''' Handles selection changes in the classics list; the empty DoubleClick handler above does
    ''' nothing, so only this event loads an entry. Six of the seven entries use the sturl route
    ''' with wb1 shown, and one uses sturlf with wb1 hidden.
    ''' </summary>
    Private Sub lstclassics_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstclassics.SelectedIndexChanged

        ' Each branch writes four values together: both addresses, the label copied from the
        ' matched text, and wb1.Visible, which is True exactly when sturl is the non-empty
        ' address. Keep that pairing when adding an entry, because the two calls after the chain
        ' run whatever is in the fields regardless of visibility.
        If lstclassics.Text = "Super Mario Brothers" Then
            sturl = "http://www.retro-arcade.example/supermariobrothers.htm"
            sturlf = ""
            Form1.lblinfo.Text = "Super Mario Brothers"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "Street Fighter 2" Then
            sturl = "http://media.y8.com/games/content/streetfighter2_1.swf"
            sturlf = ""
            Form1.lblinfo.Text = "Street Fighter 2"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "Adventure in Pond" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/480575b9f742fb17faa20d18c535805b_1282289107.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Adventure in Pond"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "Streemerz" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/0d13456e32deef19bb1037f8117a4cc9_1281454136.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Streemerz"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "SpaceGate" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/0b554a0b6abdb0ded55d6f344968b56e_1281365920.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "SpaceGate"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "Tower of Heaven" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/5aacc14f5b27b9318b03e3441041e08d_1281082163.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Tower of Heaven"
            Form1.wb1.Visible = True
        ElseIf lstclassics.Text = "Pacman" Then
            ' This is the only branch in this list that takes the sturlf route, so it blanks sturl
            ' and hides wb1 before Navigate runs.
            sturl = ""
            sturlf = "http://a-zfonts.com/games/flash_pacman/pac_man.swf"
            Form1.lblinfo.Text = "Pacman"
            Form1.wb1.Visible = False

        End If

        ' This list has no empty-text branch, so when its text matches none of the seven strings,
        ' this line and the next replay the fields from the previous selection in any list. For
        ' example, after an entry is chosen in lstaction (sturl "", sturlf set), a non-matching
        ' text here navigates wb1 to "" again and reassigns the same sturlf, while lblinfo and
        ' wb1.Visible keep their earlier values.
        Form1.wb1.Navigate(sturl)
        ' Movie is assigned on every call, even when sturlf is "". So moving from an sturlf entry
        ' to an sturl entry overwrites the earlier Movie address with the empty string instead of
        ' leaving it in place.
        Form1.sf1.Movie = sturlf

    End Sub

    ''' <summary>
    ''' All six named entries in this list use sturl with wb1 shown, and none uses sturlf. Each
    ''' match therefore leaves sf1.Movie set to "" after the chain. The comparison is against the
    ''' full item text, so renaming an item in the list without changing its string here makes it
    ''' fall through to the replay behaviour.
    ''' </summary>
    Private Sub lsttable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsttable.SelectedIndexChanged

        If lsttable.Text = "Governor Of Poker 2" Then
            sturl = "http://media.y8.com/games/content/Governor_of_Poker_2.swf"
            sturlf = ""
            Form1.lblinfo.Text = "Governor Of Poker 2"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "Checkers" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/ddbae81d2387b0cffb4d373c4efeba78_1276025625.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Checkers"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "Letterblox" Then
            sturl = "http://www.omgpop.com/#/arcade/gamelobby/letterblox"
            sturlf = ""
            Form1.lblinfo.Text = "Letterblox"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "Dragon Mahjong" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/d911d1c6d50c0c1783e2edba58ca26cb_1281677615.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Dragon Mahjong"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "Booya" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/f7346d1ce1b95dadc8332b706e13ef4c_1276025691.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Booya"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "SFG Pool" Then
            sturl = "http://images.popgals.com/rungames/SFG-pool.swf"
            sturlf = ""
            Form1.lblinfo.Text = "SFG Pool"
            Form1.wb1.Visible = True
        ElseIf lsttable.Text = "" Then
            sturl = ""
            sturlf = ""
            Form1.lblinfo.Text = ""
            Form1.wb1.Visible = False
        End If

        Form1.wb1.Navigate(sturl)
        Form1.sf1.Movie = sturlf

    End Sub

    ''' <summary>
    ''' Only the first of the four entries uses sturl; the other three use sturlf with wb1 hidden.
    ''' Like the classics list, this one has no empty-text branch, so any other text reaches the two
    ''' calls below with whatever sturl, sturlf, label and visibility the last match left behind.
    ''' </summary>
    Private Sub lstsimulation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstsimulation.SelectedIndexChanged
        If lstsimulation.Text = "Good Game Farmer" Then
            sturl = "http://media.goodgamestudios.com/farmer/"
            sturlf = ""
            Form1.lblinfo.Text = "Good Game Farmer"
            Form1.wb1.Visible = True
        ElseIf lstsimulation.Text = "Penguin Dinner" Then
            ' Blanking sturl here matters because Navigate still runs after the chain. Without it,
            ' wb1 would reload the previous sturl address in the background while hidden.
            sturl = ""
            sturlf = "http://media.y8.com/games/content/penguin-diner.swf"
            Form1.lblinfo.Text = "Penguin Dinner"
            Form1.wb1.Visible = False
        ElseIf lstsimulation.Text = "Penguin Dinner 2" Then
            sturl = ""
            sturlf = "http://media.y8.com/games/content/Penguin_Diner_2.swf"
            Form1.lblinfo.Text = "Penguin Dinner 2"
            Form1.wb1.Visible = False
        ElseIf lstsimulation.Text = "Hot Dog Bush" Then
            sturl = ""
            sturlf = "http://www.2dplay.com/hot-dog-bush/hot-dog-bush.swf"
            Form1.lblinfo.Text = "Hot Dog Bush"
            Form1.wb1.Visible = False
        End If

        ' Same tail as the other handlers: Navigate first, then Movie. With a sturlf entry,
        ' Navigate receives "" and Movie receives the address.
        Form1.wb1.Navigate(sturl)
        Form1.sf1.Movie = sturlf
    End Sub

    ''' <summary>
    ''' This is the largest chain, and every named entry takes the sturlf route. Within this list,
    ''' sturl is therefore always "" and wb1 hidden; only the final empty-text branch differs, by
    ''' also clearing sturlf and the label.
    ''' </summary>
    Private Sub lstaction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstaction.SelectedIndexChanged

        If lstaction.Text = "King of Fighters Death Match" Then
            sturl = ""
            sturlf = "http://media.y8.com/games/content/kingoffightersdm_1.swf"
            Form1.lblinfo.Text = "King of Fighters Death Match"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Claytus Hood TD" Then
            sturl = ""
            sturlf = "http://www.bestgamesland.com/games/files/ClaytusHoodTD.swf"
            Form1.lblinfo.Text = "Claytus Hood TD"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Building Blaster" Then
            sturl = ""
            sturlf = "http://www.2dplay.com/building-blaster/building-blaster.swf"
            Form1.lblinfo.Text = "Building Blaster"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Battle Machy" Then
            sturl = ""
            sturlf = "http://www.2dplay.com/battle-machy/battle-machy.swf"
            Form1.lblinfo.Text = "Battle Machy"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Toy Story 3 - Marbleous missions" Then
            sturl = ""
            sturlf = "http://www.flashgames247.com/games/toy-story-3-marbleous-missions.swf"
            Form1.lblinfo.Text = "Toy Story 3 - Marbleous missions"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Spongebob  - The Krab O Matic" Then
            sturl = ""
            sturlf = "http://www.arcadesimple.com/content/games/Spongebob-The-Krab-O-Matic-Play-Spongebob-The-Krab-O-Matic.swf"
            Form1.lblinfo.Text = "Spongebob  - The Krab O Matic"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Tom & Jerry - Rig a bridge" Then
            sturl = ""
            sturlf = "http://www.flashgames247.com/games/tom-and-jerry-rig-a-bridge.swf"
            Form1.lblinfo.Text = "Tom & Jerry - Rig a bridge"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "The Incredibles - Save the day!" Then
            sturl = ""
            sturlf = "http://www.4v4.com/games/51.swf"
            Form1.lblinfo.Text = "The Incredibles - Save the day!"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Metal Slug 3 - Brutal" Then
            sturl = ""
            sturlf = "http://www.4v4.com/games/274.swf"
            Form1.lblinfo.Text = "Metal Slug 3 - Brutal"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Ben 10 Alien Force - Alien Maker" Then
            sturl = ""
            sturlf = "http://ben10-alienmaker.cartoonnetworkhq.net/loader.swf"
            Form1.lblinfo.Text = "Ben 10 Alien Force - Alien Maker"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Ben 10 - Samurai warrior" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2633/BenSamurai.swf"
            Form1.lblinfo.Text = "Ben 10 - Samurai warrior"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Ed, Edd & Eddy - Toy twister" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/1869/loader.swf"
            Form1.lblinfo.Text = "Ed, Edd & Eddy - Toy twister"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Foster's Home for Imaginary friends - Team Work" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/1932/foster-teamplay.swf"
            Form1.lblinfo.Text = "Foster's Home for Imaginary friends - Team Work"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Fantastic 4 - Rush Crush" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2030/fantasticfour_rushcrush.swf"
            Form1.lblinfo.Text = "Fantastic 4 - Rush Crush"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Star Wars The Clone Wars - Fierce Twilight" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2643/starwars%20ver2.swf"
            Form1.lblinfo.Text = "Star Wars The Clone Wars - Fierce Twilight"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "The Powerpuff Girls - Rescue from Townsville Zoo" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2008/ZooRecuesp.swf"
            Form1.lblinfo.Text = "The Powerpuff Girls - Rescue from Townsville Zoo"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Samurai Jack  - Code of the Samurai" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2150/sj_gold.swf"
            Form1.lblinfo.Text = "Samurai Jack  - Code of the Samurai"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Scooby-doo - Creepy Castle" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2136/scooby_scary_castle.swf"
            Form1.lblinfo.Text = "Scooby-doo - Creepy Castle"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Mixed Cartoon Network Shows - Cabin Fever Field Day" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2104/interface_robin.swf"
            Form1.lblinfo.Text = "Mixed Cartoon Network Shows - Cabin Fever Field Day"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Crush the Castle 2" Then
            sturl = ""
            sturlf = "http://media.y8.com/games/content/Crush_the_Castle_2.swf"
            Form1.lblinfo.Text = "Crush the Castle 2"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Doodle Devil" Then
            sturl = ""
            sturlf = "http://games.mochiads.com/c/g/doodle-devil/secure_doodledevil_mochi.swf"
            Form1.lblinfo.Text = "Doodle Devil"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Spider Monkey" Then
            sturl = ""
            sturlf = "http://www.2dplay.com/spider-monkey/spider-monkey.swf"
            Form1.lblinfo.Text = "Spider Monkey"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Superman Returns: Save Metropolis" Then
            sturl = ""
            sturlf = "http://www.arcadesimple.com/content/games/Superman-Returns-Save-Metropolis.swf"
            Form1.lblinfo.Text = "Superman Returns: Save Metropolis"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Star Wars - Republic Ace" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/3164/preload.swf"
            Form1.lblinfo.Text = "Star Wars - Republic Ace"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "Ben 10 Ultimate Alien - Ultimatrix unleashed" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/3128/main.swf"
            Form1.lblinfo.Text = "Ben 10 Ultimate Alien - Ultimatrix unleashed"
            Form1.wb1.Visible = False
        ElseIf lstaction.Text = "" Then
            sturl = ""
            sturlf = ""
            Form1.lblinfo.Text = ""
            Form1.wb1.Visible = False
        End If

        ' After any named match in this list, Navigate receives "" and Movie receives the chosen
        ' address. After the empty branch, both receive "".
        Form1.wb1.Navigate(sturl)
        Form1.sf1.Movie = sturlf
    End Sub

    ''' <summary>
    ''' This list mixes both routes: two entries use sturl with wb1 shown and four use sturlf with
    ''' wb1 hidden. Its empty-text branch clears every value, as in the table and action lists.
    ''' </summary>
    Private Sub lstsports_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstsports.SelectedIndexChanged

        If lstsports.Text = "Tooncup" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2782/tcgame.swf"
            Form1.lblinfo.Text = "Tooncup"
            Form1.wb1.Visible = False
        ElseIf lstsports.Text = "Mixed Cartoon Network Shows - Super Snowmobile Rally" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2463/scoobydownhill-BM.swf"
            Form1.lblinfo.Text = "Mixed Cartoon Network Shows - Super Snowmobile Rally"
            Form1.wb1.Visible = False
        ElseIf lstsports.Text = "Mixed Cartoon Network Shows - Cartoon Soundboard" Then
            sturl = ""
            sturlf = "http://www.cartoonnetworkhq.net/sites/www.cartoonnetworkhq.net/files/games/2116/soundboard.swf"
            Form1.lblinfo.Text = "Mixed Cartoon Network Shows - Cartoon Soundboard"
            Form1.wb1.Visible = False
        ElseIf lstsports.Text = "Bowler" Then
            ' One of the two sturl entries in this list, so sturlf is blanked here. That blank
            ' makes the Movie assignment below replace any address left from an earlier sturlf
            ' choice.
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/c034f698e2d6cd9a6fd5dbf13a345e94_1280899648.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "Bowler"
            Form1.wb1.Visible = True
        ElseIf lstsports.Text = "SpeedPlay World Soccer" Then
            sturl = "http://www.onlineflashgames.org/module/games_launch.php?swf=/files/module/games/swfs/dffdeef89b62931812139a914f0fe6e0_1278621422.swf&popup=true"
            sturlf = ""
            Form1.lblinfo.Text = "SpeedPlay World Soccer"
            Form1.wb1.Visible = True
        ElseIf lstsports.Text = "DX Hockey" Then
            sturl = ""
            sturlf = "http://images.popgals.com/rungames/DX-hockey.swf"
            Form1.lblinfo.Text = "DX Hockey"
            Form1.wb1.Visible = False
        ElseIf lstsports.Text = "" Then
            sturl = ""
            sturlf = ""
            Form1.lblinfo.Text = ""
            Form1.wb1.Visible = False
        End If

        ' Navigate always comes before the Movie assignment, and both run after every branch or
        ' after no match at all. When text matches nothing, the values shown are the shared fields
        ' from the last match in any of the five lists.
        Form1.wb1.Navigate(sturl)
        Form1.sf1.Movie = sturlf

    End Sub



End Class
