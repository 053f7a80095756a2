Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each ComboBox index maps to one fixed set of sprite names, so these branches must stay in
    ''' the same order as the ComboBox items. Inserting an item there shifts every later index onto
    ''' the wrong set. An index of -1, or one above 47, matches no branch and leaves the list,
    ''' MaxItem and the buttons as they were.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'Add Listing together
        If ComboBox1.SelectedIndex = 0 Then
            ' Indexes 0 to 3 give intro1 to intro4; the name number is the index plus one.
            OneItem("intro1")
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ' For index 1 the branch is only the OneItem call, so this handler itself leaves
            ' ListBox1, MaxItem and both buttons untouched here; any change to them on a
            ' single-sprite choice comes from OneItem.
            OneItem("intro2")
        ElseIf ComboBox1.SelectedIndex = 2 Then
            ' Each ElseIf reads ComboBox1.SelectedIndex again and the chain is tested from the
            ' top, so index 2 matches after two failed comparisons and index 47 after forty-seven;
            ' only the first matching branch runs.
            OneItem("intro3")
        ElseIf ComboBox1.SelectedIndex = 3 Then
            ' intro4 closes the run of single intro sprites; index 4 below is the first choice
            ' that fills ListBox1 directly instead of going through OneItem.
            OneItem("intro4")
        ElseIf ComboBox1.SelectedIndex = 4 Then
            ' Every multi-sprite branch follows the same steps: clear the list, add the names,
            ' select the first row, set MaxItem, enable both buttons. Clearing first keeps the
            ' previous set's names from staying in the list.
            ListBox1.Items.Clear()
            ' The order of the Adds is the order of the rows in the list. MaxItem depends only on
            ' how many rows there are, not which ones.
            ListBox1.Items.Add("chit")
            ' With row 0 selected below, chit is what shows first after this choice; circle is row
            ' 1, and upr, the fourteenth Add, lands in row 13, the same value MaxItem gets.
            ListBox1.Items.Add("circle")
            ListBox1.Items.Add("cring")
            ListBox1.Items.Add("cross")
            ListBox1.Items.Add("down")
            ListBox1.Items.Add("downl")
            ListBox1.Items.Add("downr")
            ListBox1.Items.Add("left")
            ListBox1.Items.Add("right")
            ListBox1.Items.Add("square")
            ListBox1.Items.Add("triang")
            ListBox1.Items.Add("up")
            ListBox1.Items.Add("upl")
            ListBox1.Items.Add("upr")

            ' Selecting row 0 must come after the Adds, because setting SelectedIndex to 0 on an
            ' empty ListBox throws an ArgumentOutOfRangeException.
            ListBox1.SelectedIndex = 0

            ' MaxItem is the last valid row index, which is the row count minus one: 14 names here
            ' give 13. Every branch keeps this rule, so adding or removing a name means changing
            ' that branch's MaxItem too.
            MaxItem = 13

            ' No line in this handler ever sets either button to False, so once any multi-name set
            ' has been picked both stay enabled through later picks unless other code turns them
            ' off.
            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 5 Then
            ' Clearing the items also leaves nothing selected, which is why every multi-name
            ' branch selects row 0 again after its Adds instead of relying on the old selection.
            ListBox1.Items.Clear()
            ' bum2 is added before bum1, so row 0 is bum2 and row 1 is bum1; rows follow the order
            ' of the Adds, not the number inside the name.
            ListBox1.Items.Add("bum2")
            ListBox1.Items.Add("bum1")
            ListBox1.Items.Add("blkdot")

            ' Changing SelectedIndex raises ListBox1's SelectedIndexChanged event right here, so
            ' any handler of that event runs before MaxItem and the buttons below are set and
            ' still sees the previous set's MaxItem.
            ListBox1.SelectedIndex = 0

            ' Three names, bum2 to blkdot, leave a last index of 2.
            MaxItem = 2


            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 6 Then
            'BLACKJACK
            ListBox1.Items.Clear()
            ' The card back comes first, then the ranks 9 down to 1 and 13 down to 10, each rank
            ' in s, h, d, c order.
            ListBox1.Items.Add("cdback")
            ' For the ranks 9 down to 1, a card's row is 4 × (9 − rank) + 1 + suit position,
            ' counting s, h, d, c as 0 to 3: cd1c gives 4 × 8 + 1 + 3 = 36.
            ListBox1.Items.Add("cd9s")
            ListBox1.Items.Add("cd9h")
            ListBox1.Items.Add("cd9d")
            ListBox1.Items.Add("cd9c")
            ListBox1.Items.Add("cd8s")
            ListBox1.Items.Add("cd8h")
            ListBox1.Items.Add("cd8d")
            ListBox1.Items.Add("cd8c")
            ListBox1.Items.Add("cd7s")
            ListBox1.Items.Add("cd7h")
            ListBox1.Items.Add("cd7d")
            ListBox1.Items.Add("cd7c")
            ListBox1.Items.Add("cd6s")
            ListBox1.Items.Add("cd6h")
            ListBox1.Items.Add("cd6d")
            ListBox1.Items.Add("cd6c")
            ListBox1.Items.Add("cd5s")
            ListBox1.Items.Add("cd5h")
            ListBox1.Items.Add("cd5d")
            ListBox1.Items.Add("cd5c")
            ListBox1.Items.Add("cd4s")
            ListBox1.Items.Add("cd4h")
            ListBox1.Items.Add("cd4d")
            ListBox1.Items.Add("cd4c")
            ListBox1.Items.Add("cd3s")
            ListBox1.Items.Add("cd3h")
            ListBox1.Items.Add("cd3d")
            ListBox1.Items.Add("cd3c")
            ListBox1.Items.Add("cd2s")
            ListBox1.Items.Add("cd2h")
            ListBox1.Items.Add("cd2d")
            ListBox1.Items.Add("cd2c")
            ListBox1.Items.Add("cd1s")
            ListBox1.Items.Add("cd1h")
            ListBox1.Items.Add("cd1d")
            ListBox1.Items.Add("cd1c")
            ' The face ranks continue the count after cd1c: cd13s is row 37 and the last card,
            ' cd10c, is row 52, the same value MaxItem gets below.
            ListBox1.Items.Add("cd13s")
            ListBox1.Items.Add("cd13h")
            ListBox1.Items.Add("cd13d")
            ListBox1.Items.Add("cd13c")
            ListBox1.Items.Add("cd12s")
            ListBox1.Items.Add("cd12h")
            ListBox1.Items.Add("cd12d")
            ListBox1.Items.Add("cd12c")
            ListBox1.Items.Add("cd11s")
            ListBox1.Items.Add("cd11h")
            ListBox1.Items.Add("cd11d")
            ListBox1.Items.Add("cd11c")
            ListBox1.Items.Add("cd10s")
            ListBox1.Items.Add("cd10h")
            ListBox1.Items.Add("cd10d")
            ListBox1.Items.Add("cd10c")

            ListBox1.SelectedIndex = 0

            ' One back plus 13 ranks times 4 suits is 53 rows, so the last index is 52.
            MaxItem = 52

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 7 Then
            'FIREWORK
            ListBox1.Items.Clear()
            ' thumbup is row 0 and badchat row 5; six names give the MaxItem of 5 set below.
            ListBox1.Items.Add("thumbup")
            ListBox1.Items.Add("thumbdn")
            ListBox1.Items.Add("goodcha")
            ListBox1.Items.Add("dpad_lr")
            ListBox1.Items.Add("dpad_64")
            ListBox1.Items.Add("badchat")

            ListBox1.SelectedIndex = 0

            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 8 Then
            'HIGH SCORE
            ListBox1.Items.Clear()
            ' blkdot, tvbase and tvcorn also appear in other sets; each branch lists its own names
            ' and shares nothing with the others.
            ListBox1.Items.Add("blkdot")
            ' blkdot took row 0, so brboat is row 1 and each later Add is one row further on;
            ' tvcorn ends the set at row 15, matching MaxItem.
            ListBox1.Items.Add("brboat")
            ListBox1.Items.Add("brfly")
            ListBox1.Items.Add("bronze")
            ListBox1.Items.Add("goboat")
            ListBox1.Items.Add("gold")
            ListBox1.Items.Add("golfly")
            ListBox1.Items.Add("naward")
            ListBox1.Items.Add("nawtxt")
            ListBox1.Items.Add("ribb")
            ListBox1.Items.Add("ribbw")
            ListBox1.Items.Add("silboat")
            ListBox1.Items.Add("silfly")
            ListBox1.Items.Add("silver")
            ListBox1.Items.Add("tvbase")
            ListBox1.Items.Add("tvcorn")

            ListBox1.SelectedIndex = 0

            MaxItem = 15

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 9 Then
            'KWIRK
            ListBox1.Items.Clear()
            ' backgnd is row 0, ex1 to ex4 fill rows 4 to 7, and white, the seventeenth name, ends
            ' at row 16; the capitals in DUALITY and Health stay exactly as written in the row
            ' text.
            ListBox1.Items.Add("backgnd")
            ListBox1.Items.Add("black")
            ListBox1.Items.Add("dark")
            ListBox1.Items.Add("DUALITY")
            ListBox1.Items.Add("ex1")
            ListBox1.Items.Add("ex2")
            ListBox1.Items.Add("ex3")
            ListBox1.Items.Add("ex4")
            ListBox1.Items.Add("Health")
            ListBox1.Items.Add("layer")
            ListBox1.Items.Add("light")
            ListBox1.Items.Add("power")
            ListBox1.Items.Add("rockshp")
            ListBox1.Items.Add("shoot")
            ListBox1.Items.Add("thrustG")
            ListBox1.Items.Add("tvcorn")
            ListBox1.Items.Add("white")

            ListBox1.SelectedIndex = 0

            MaxItem = 16

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 10 Then
            'LIPBEE
            ListBox1.Items.Clear()
            ' bee1 is row 0; tvcorn lands at row 19 and tvr, the twenty-second name, at row 21,
            ' which is MaxItem.
            ListBox1.Items.Add("bee1")
            ListBox1.Items.Add("bee2")
            ListBox1.Items.Add("beea")
            ListBox1.Items.Add("bumble")
            ListBox1.Items.Add("exitw")
            ListBox1.Items.Add("exity")
            ListBox1.Items.Add("flwr")
            ListBox1.Items.Add("flwra")
            ListBox1.Items.Add("ghost")
            ListBox1.Items.Add("hiscorew")
            ListBox1.Items.Add("hiscorey")
            ListBox1.Items.Add("hive")
            ListBox1.Items.Add("hon")
            ListBox1.Items.Add("leaf")
            ListBox1.Items.Add("playw")
            ListBox1.Items.Add("playy")
            ListBox1.Items.Add("sky")
            ListBox1.Items.Add("thorn")
            ListBox1.Items.Add("timer")
            ListBox1.Items.Add("tvcorn")
            ListBox1.Items.Add("tvl")
            ListBox1.Items.Add("tvr")

            ListBox1.SelectedIndex = 0

            MaxItem = 21

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 11 Then
            'PLANE WAR
            ListBox1.Items.Clear()
            ' explm01 to explm12 fill rows 0 to 11, so explmNN sits in row NN minus one: explm07
            ' is row 6. force starts at row 12 and warp ends the set at row 23.
            ListBox1.Items.Add("explm01")
            ListBox1.Items.Add("explm02")
            ListBox1.Items.Add("explm03")
            ListBox1.Items.Add("explm04")
            ListBox1.Items.Add("explm05")
            ListBox1.Items.Add("explm06")
            ListBox1.Items.Add("explm07")
            ListBox1.Items.Add("explm08")
            ListBox1.Items.Add("explm09")
            ListBox1.Items.Add("explm10")
            ListBox1.Items.Add("explm11")
            ListBox1.Items.Add("explm12")
            ListBox1.Items.Add("force")
            ListBox1.Items.Add("light")
            ' ship, ship2 and ship3 take rows 14 to 16, straight after force and light in rows 12
            ' and 13.
            ListBox1.Items.Add("ship")
            ListBox1.Items.Add("ship2")
            ListBox1.Items.Add("ship3")
            ListBox1.Items.Add("shoot")
            ListBox1.Items.Add("shpnorm")
            ListBox1.Items.Add("shpwarp")
            ListBox1.Items.Add("thrust")
            ListBox1.Items.Add("title")
            ListBox1.Items.Add("tvcorn")
            ListBox1.Items.Add("warp")

            ListBox1.SelectedIndex = 0

            MaxItem = 23

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 12 Then
            'POKE
            ListBox1.Items.Clear()
            ' bckgrnd is row 0 and blue row 1, then bride1 to bride8 fill rows 2 to 9, so brideN
            ' is row N + 1; gride1 starts at row 12 and hrs1 at row 20.
            ListBox1.Items.Add("bckgrnd")
            ListBox1.Items.Add("blue")
            ListBox1.Items.Add("bride1")
            ListBox1.Items.Add("bride2")
            ListBox1.Items.Add("bride3")
            ListBox1.Items.Add("bride4")
            ListBox1.Items.Add("bride5")
            ListBox1.Items.Add("bride6")
            ListBox1.Items.Add("bride7")
            ListBox1.Items.Add("bride8")
            ListBox1.Items.Add("bushes")
            ListBox1.Items.Add("fen")
            ListBox1.Items.Add("gride1")
            ListBox1.Items.Add("gride2")
            ListBox1.Items.Add("gride3")
            ListBox1.Items.Add("gride4")
            ListBox1.Items.Add("gride5")
            ListBox1.Items.Add("gride6")
            ListBox1.Items.Add("gride7")
            ListBox1.Items.Add("gride8")
            ListBox1.Items.Add("hrs1")
            ListBox1.Items.Add("hrs2")
            ListBox1.Items.Add("hrs3")
            ListBox1.Items.Add("hrs4")
            ListBox1.Items.Add("hrs5")
            ListBox1.Items.Add("hrs6")
            ListBox1.Items.Add("hrs7")
            ListBox1.Items.Add("hrs8")
            ListBox1.Items.Add("pole2")
            ' pole2 at row 28 sits between the hrs run and this one, so pride1 is row 29, pride8
            ' row 36, and rride1 follows at row 37.
            ListBox1.Items.Add("pride1")
            ListBox1.Items.Add("pride2")
            ListBox1.Items.Add("pride3")
            ListBox1.Items.Add("pride4")
            ListBox1.Items.Add("pride5")
            ListBox1.Items.Add("pride6")
            ListBox1.Items.Add("pride7")
            ListBox1.Items.Add("pride8")
            ListBox1.Items.Add("rride1")
            ListBox1.Items.Add("rride2")
            ListBox1.Items.Add("rride3")
            ListBox1.Items.Add("rride4")
            ListBox1.Items.Add("rride5")
            ListBox1.Items.Add("rride6")
            ListBox1.Items.Add("rride7")
            ListBox1.Items.Add("rride8")
            ListBox1.Items.Add("trees")
            ListBox1.Items.Add("tvcorn")
            ListBox1.Items.Add("tvl")
            ListBox1.Items.Add("tvr")
            ' yride1 is row 49, after trees, tvcorn, tvl and tvr in rows 45 to 48, so yride8 ends
            ' at row 56, equal to MaxItem.
            ListBox1.Items.Add("yride1")
            ListBox1.Items.Add("yride2")
            ListBox1.Items.Add("yride3")
            ListBox1.Items.Add("yride4")
            ListBox1.Items.Add("yride5")
            ListBox1.Items.Add("yride6")
            ListBox1.Items.Add("yride7")
            ListBox1.Items.Add("yride8")

            ListBox1.SelectedIndex = 0

            ' Five ride runs of eight (40), hrs1 to hrs8 (8) and nine single names make 57 rows,
            ' so the last index is 56.
            MaxItem = 56

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 13 Then
            'QuadJax
            ListBox1.Items.Clear()
            ' backbet is row 0 and the button names fill rows 1 to 5, so Ric1 to Ric5 take rows 6
            ' to 10 and RicN is row N + 5.
            ListBox1.Items.Add("backbet")
            ListBox1.Items.Add("butnA")
            ListBox1.Items.Add("butnAo")
            ListBox1.Items.Add("butnB")
            ListBox1.Items.Add("butnBo")
            ListBox1.Items.Add("butnC")
            ListBox1.Items.Add("Ric1")
            ListBox1.Items.Add("Ric2")
            ListBox1.Items.Add("Ric3")
            ListBox1.Items.Add("Ric4")
            ListBox1.Items.Add("Ric5")

            ListBox1.SelectedIndex = 0

            ' Eleven rows, backbet to Ric5, give a last index of 10.
            MaxItem = 10

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 14 Then
            'COPTER
            ListBox1.Items.Clear()
            ' Four rows: AirLogo 0, blkdot 1, tvbase 2 and tvcorn 3, so MaxItem is 3.
            ListBox1.Items.Add("AirLogo")
            ListBox1.Items.Add("blkdot")
            ListBox1.Items.Add("tvbase")
            ListBox1.Items.Add("tvcorn")

            ListBox1.SelectedIndex = 0

            MaxItem = 3

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 15 Then
            'Poker
            ListBox1.Items.Clear()
            ' The same 53 card rows as the blackjack set come first, followed by eight more names.
            ListBox1.Items.Add("cdback")
            ' This run matches the blackjack set row for row, so a card has the same row in both
            ' sets: cd1c is row 36 here too, and cd13s row 37.
            ListBox1.Items.Add("cd9s")
            ListBox1.Items.Add("cd9h")
            ListBox1.Items.Add("cd9d")
            ListBox1.Items.Add("cd9c")
            ListBox1.Items.Add("cd8s")
            ListBox1.Items.Add("cd8h")
            ListBox1.Items.Add("cd8d")
            ListBox1.Items.Add("cd8c")
            ListBox1.Items.Add("cd7s")
            ListBox1.Items.Add("cd7h")
            ListBox1.Items.Add("cd7d")
            ListBox1.Items.Add("cd7c")
            ListBox1.Items.Add("cd6s")
            ListBox1.Items.Add("cd6h")
            ListBox1.Items.Add("cd6d")
            ListBox1.Items.Add("cd6c")
            ListBox1.Items.Add("cd5s")
            ListBox1.Items.Add("cd5h")
            ListBox1.Items.Add("cd5d")
            ListBox1.Items.Add("cd5c")
            ListBox1.Items.Add("cd4s")
            ListBox1.Items.Add("cd4h")
            ListBox1.Items.Add("cd4d")
            ListBox1.Items.Add("cd4c")
            ListBox1.Items.Add("cd3s")
            ListBox1.Items.Add("cd3h")
            ListBox1.Items.Add("cd3d")
            ListBox1.Items.Add("cd3c")
            ListBox1.Items.Add("cd2s")
            ListBox1.Items.Add("cd2h")
            ListBox1.Items.Add("cd2d")
            ListBox1.Items.Add("cd2c")
            ListBox1.Items.Add("cd1s")
            ListBox1.Items.Add("cd1h")
            ListBox1.Items.Add("cd1d")
            ListBox1.Items.Add("cd1c")
            ListBox1.Items.Add("cd13s")
            ListBox1.Items.Add("cd13h")
            ListBox1.Items.Add("cd13d")
            ListBox1.Items.Add("cd13c")
            ListBox1.Items.Add("cd12s")
            ListBox1.Items.Add("cd12h")
            ListBox1.Items.Add("cd12d")
            ListBox1.Items.Add("cd12c")
            ListBox1.Items.Add("cd11s")
            ListBox1.Items.Add("cd11h")
            ListBox1.Items.Add("cd11d")
            ListBox1.Items.Add("cd11c")
            ListBox1.Items.Add("cd10s")
            ListBox1.Items.Add("cd10h")
            ListBox1.Items.Add("cd10d")
            ListBox1.Items.Add("cd10c")
            ' addcoin is row 53, straight after cd10c at row 52, and tvcorn closes the set at row
            ' 60.
            ListBox1.Items.Add("addcoin")
            ListBox1.Items.Add("backcyan")
            ListBox1.Items.Add("backred")
            ListBox1.Items.Add("deal")
            ListBox1.Items.Add("holdmid")
            ListBox1.Items.Add("holdoff")
            ListBox1.Items.Add("holdon")
            ListBox1.Items.Add("tvcorn")

            ListBox1.SelectedIndex = 0

            ' 53 card rows plus 8 others make 61, so the last index is 60.
            MaxItem = 60

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 16 Then
            'RICOSHOOT
            ListBox1.Items.Clear()
            ' ball is row 0 and nib row 1.
            ListBox1.Items.Add("ball")
            ListBox1.Items.Add("nib")

            ListBox1.SelectedIndex = 0

            ' Two rows give a last index of 1, the smallest set filled here by hand; single-sprite
            ' choices go through OneItem instead.
            MaxItem = 1

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 17 Then
            'ROVERWORK
            ListBox1.Items.Clear()
            ' This set runs race00 to race12 only. The four sets after it split race00 to race23
            ' into runs of six, and race24 is shown alone at index 22.
            ListBox1.Items.Add("race00")
            ' race00 is row 0, so each raceNN here sits in row NN: race12 is row 12, the same as
            ' MaxItem.
            ListBox1.Items.Add("race01")
            ListBox1.Items.Add("race02")
            ListBox1.Items.Add("race03")
            ListBox1.Items.Add("race04")
            ListBox1.Items.Add("race05")
            ListBox1.Items.Add("race06")
            ListBox1.Items.Add("race07")
            ListBox1.Items.Add("race08")
            ListBox1.Items.Add("race09")
            ListBox1.Items.Add("race10")
            ListBox1.Items.Add("race11")
            ListBox1.Items.Add("race12")

            ListBox1.SelectedIndex = 0

            MaxItem = 12

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 18 Then
            'ROVERWORK ABCDE 1
            ListBox1.Items.Clear()
            ' In the four six-row sets at indexes 18 to 21, row r holds race number 6 × (index −
            ' 18) + r: index 20, row 3 gives 6 × 2 + 3, which is race15.
            ListBox1.Items.Add("race00")
            ListBox1.Items.Add("race01")
            ListBox1.Items.Add("race02")
            ListBox1.Items.Add("race03")
            ListBox1.Items.Add("race04")
            ListBox1.Items.Add("race05")


            ListBox1.SelectedIndex = 0

            ' Six rows, race00 to race05, give a last index of 5; the next three sets have the
            ' same size and so the same MaxItem.
            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 19 Then
            'ROVERWORK ABCDE 2
            ListBox1.Items.Clear()
            ListBox1.Items.Add("race06")
            ListBox1.Items.Add("race07")
            ListBox1.Items.Add("race08")
            ListBox1.Items.Add("race09")
            ListBox1.Items.Add("race10")
            ListBox1.Items.Add("race11")

            ListBox1.SelectedIndex = 0

            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 20 Then
            'ROVERWORK ABCDE 3
            ListBox1.Items.Clear()
            ' race12 opens this set as row 0 although it is also the last row, row 12, of the
            ' index-17 set.
            ListBox1.Items.Add("race12")
            ListBox1.Items.Add("race13")
            ListBox1.Items.Add("race14")
            ListBox1.Items.Add("race15")
            ListBox1.Items.Add("race16")
            ListBox1.Items.Add("race17")

            ListBox1.SelectedIndex = 0

            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 21 Then
            'ROVERWORK ABCDE 4
            ListBox1.Items.Clear()
            ' race23 in row 5 is the highest race name added to a list here; race24 is reached
            ' only through OneItem at index 22.
            ListBox1.Items.Add("race18")
            ListBox1.Items.Add("race19")
            ListBox1.Items.Add("race20")
            ListBox1.Items.Add("race21")
            ListBox1.Items.Add("race22")
            ListBox1.Items.Add("race23")

            ListBox1.SelectedIndex = 0

            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 22 Then
            'ROVERWORK ABCDE 5
            OneItem("race24")
        ElseIf ComboBox1.SelectedIndex = 23 Then
            'ROULETTE
            ListBox1.Items.Clear()
            ' roulbla, roulgre and roulred take rows 0 to 2, giving MaxItem 2.
            ListBox1.Items.Add("roulbla")
            ListBox1.Items.Add("roulgre")
            ListBox1.Items.Add("roulred")

            ListBox1.SelectedIndex = 0

            MaxItem = 2

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 24 Then
            'SHOOTER
            ListBox1.Items.Clear()
            ' Rows follow the order of the Adds, not the names: hi_a and hi_c sit in rows 8 and 9,
            ' while hi_b and un_b come much later at rows 22 and 23.
            ListBox1.Items.Add("fire")
            ListBox1.Items.Add("nmef")
            ListBox1.Items.Add("cbarl")
            ListBox1.Items.Add("cbarm")
            ListBox1.Items.Add("cbarr")
            ListBox1.Items.Add("hbarl")
            ListBox1.Items.Add("hbarm")
            ListBox1.Items.Add("hbarr")
            ListBox1.Items.Add("hi_a")
            ListBox1.Items.Add("hi_c")
            ListBox1.Items.Add("un_a")
            ListBox1.Items.Add("un_c")
            ' ex1 to ex4 take rows 12 to 15 in this set; in the index-9 set the same four names
            ' are rows 4 to 7, so a name's row depends on which set is loaded.
            ListBox1.Items.Add("ex1")
            ListBox1.Items.Add("ex2")
            ListBox1.Items.Add("ex3")
            ListBox1.Items.Add("ex4")
            ListBox1.Items.Add("pa")
            ListBox1.Items.Add("pm2")
            ListBox1.Items.Add("pm3")
            ListBox1.Items.Add("ps1")
            ListBox1.Items.Add("ps2")
            ListBox1.Items.Add("ps3")
            ListBox1.Items.Add("hi_b")
            ListBox1.Items.Add("un_b")
            ListBox1.Items.Add("kami")
            ListBox1.Items.Add("ship")
            ListBox1.Items.Add("ufo")
            ListBox1.Items.Add("bstars")
            ListBox1.Items.Add("fstar")
            ListBox1.Items.Add("splsh")
            ListBox1.Items.Add("tvcorn")
            ListBox1.Items.Add("tvl")
            ListBox1.Items.Add("tvr")

            ListBox1.SelectedIndex = 0

            ' 33 rows give a last index of 32.
            MaxItem = 32

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 25 Then
            'SLOTS
            ListBox1.Items.Clear()
            ' Six names, bar1_o in row 0 through r_69 in row 5, give MaxItem 5.
            ListBox1.Items.Add("bar1_o")
            ListBox1.Items.Add("bar2_o")
            ListBox1.Items.Add("bell")
            ListBox1.Items.Add("cherry")
            ListBox1.Items.Add("grapes")
            ListBox1.Items.Add("r_69")

            ListBox1.SelectedIndex = 0

            MaxItem = 5

            BT_Back.Enabled = True
            BT_Next.Enabled = True

        ElseIf ComboBox1.SelectedIndex = 26 Then
            'SPACE MAN
            ListBox1.Items.Clear()
            ' The names are added by their leading number, 4 up to 12, not in plain text order, so
            ' 9rasta at row 27 comes before 10ls at row 28.
            ListBox1.Items.Add("4rip")
            ListBox1.Items.Add("4spider")
            ListBox1.Items.Add("4weed")
            ListBox1.Items.Add("5cross")
            ListBox1.Items.Add("5cross2")
            ListBox1.Items.Add("5cross3")
            ListBox1.Items.Add("5gun")
            ListBox1.Items.Add("6africa")
            ListBox1.Items.Add("6aztec")
            ListBox1.Items.Add("6clown")
            ListBox1.Items.Add("6crown")
            ListBox1.Items.Add("7cross")
            ListBox1.Items.Add("7cross2")
            ListBox1.Items.Add("7cross3")
            ListBox1.Items.Add("7mary")
            ListBox1.Items.Add("8gun")
            ListBox1.Items.Add("8poker")
            ListBox1.Items.Add("8sa")
            ListBox1.Items.Add("8sa2")
            ListBox1.Items.Add("8sa3")
            ListBox1.Items.Add("8santos")
            ListBox1.Items.Add("8westsd")
            ListBox1.Items.Add("9bullt")
            ListBox1.Items.Add("9crown")
            ListBox1.Items.Add("9gun")
            ListBox1.Items.Add("9gun2")
            ListBox1.Items.Add("9homby")
            ListBox1.Items.Add("9rasta")
            ListBox1.Items.Add("10ls")
            ListBox1.Items.Add("10ls2")
            ListBox1.Items.Add("10ls3")
            ListBox1.Items.Add("10ls4")
            ListBox1.Items.Add("10ls5")
            ListBox1.Items.Add("10og")
            ListBox1.Items.Add("10weed")
            ' 11dice starts at row 35 and 12angel at row 42, which leaves 12myfac as row 47.
            ListBox1.Items.Add("11dice")
            ListBox1.Items.Add("11dice2")
            ListBox1.Items.Add("11ggift")
            ListBox1.Items.Add("11grov2")
            ListBox1.Items.Add("11grov3")
            ListBox1.Items.Add("11grove")
            ListBox1.Items.Add("11jail")
            ListBox1.Items.Add("12angel")
            ListBox1.Items.Add("12bndit")
            ListBox1.Items.Add("12cross")
            ListBox1.Items.Add("12dager")
            ListBox1.Items.Add("12maybr")
            ListBox1.Items.Add("12myfac")

            ListBox1.SelectedIndex = 0

            ' 48 rows give a last index of 47.
            MaxItem = 47

            BT_Back.Enabled = True
            BT_Next.Enabled = True

        ElseIf ComboBox1.SelectedIndex = 27 Then
            'CRAZY_SHOT_2000
            OneItem("load0uk")
        ElseIf ComboBox1.SelectedIndex = 28 Then
            'crazy_shot_2000
            OneItem("loadsc0")
        ElseIf ComboBox1.SelectedIndex = 29 Then
            ' From index 28 to 42 each index shows one screen, loadsc0 to loadsc14, the number
            ' being the index minus 28: index 35 gives loadsc7.
            OneItem("loadsc1")
        ElseIf ComboBox1.SelectedIndex = 30 Then
            ' loadsc2 here is a single-sprite pick; the same name is also row 3 in the index-43
            ' set and row 2 in the index-44 set, so one sprite can be reached three ways.
            OneItem("loadsc2")
        ElseIf ComboBox1.SelectedIndex = 31 Then
            OneItem("loadsc3")
        ElseIf ComboBox1.SelectedIndex = 32 Then
            OneItem("loadsc4")
        ElseIf ComboBox1.SelectedIndex = 33 Then
            OneItem("loadsc5")
        ElseIf ComboBox1.SelectedIndex = 34 Then
            OneItem("loadsc6")
        ElseIf ComboBox1.SelectedIndex = 35 Then
            OneItem("loadsc7")
        ElseIf ComboBox1.SelectedIndex = 36 Then
            OneItem("loadsc8")
        ElseIf ComboBox1.SelectedIndex = 37 Then
            OneItem("loadsc9")
        ElseIf ComboBox1.SelectedIndex = 38 Then
            OneItem("loadsc10")
        ElseIf ComboBox1.SelectedIndex = 39 Then
            OneItem("loadsc11")
        ElseIf ComboBox1.SelectedIndex = 40 Then
            OneItem("loadsc12")
        ElseIf ComboBox1.SelectedIndex = 41 Then
            OneItem("loadsc13")
        ElseIf ComboBox1.SelectedIndex = 42 Then
            ' loadsc14, at index 42, ends the single-screen run that began with loadsc0 at index
            ' 28.
            OneItem("loadsc14")
        ElseIf ComboBox1.SelectedIndex = 43 Then

            'Crazy Shot 2000 PC EU
            ListBox1.Items.Clear()
            ' This set gathers loadsc0 to loadsc14 with four other names: 19 rows, last index 18.
            ListBox1.Items.Add("eax")
            ' eax holds row 0, so each loadscN here is row N + 1: loadsc14 is row 15, with nvidia,
            ' title_pc_EU and title_pc_US in rows 16 to 18.
            ListBox1.Items.Add("loadsc0")
            ListBox1.Items.Add("loadsc1")
            ListBox1.Items.Add("loadsc2")
            ListBox1.Items.Add("loadsc3")
            ListBox1.Items.Add("loadsc4")
            ListBox1.Items.Add("loadsc5")
            ListBox1.Items.Add("loadsc6")
            ListBox1.Items.Add("loadsc7")
            ListBox1.Items.Add("loadsc8")
            ListBox1.Items.Add("loadsc9")
            ListBox1.Items.Add("loadsc10")
            ListBox1.Items.Add("loadsc11")
            ListBox1.Items.Add("loadsc12")
            ListBox1.Items.Add("loadsc13")
            ListBox1.Items.Add("loadsc14")
            ListBox1.Items.Add("nvidia")
            ListBox1.Items.Add("title_pc_EU")
            ListBox1.Items.Add("title_pc_US")

            ListBox1.SelectedIndex = 0

            MaxItem = 18

            BT_Back.Enabled = True
            BT_Next.Enabled = True

        ElseIf ComboBox1.SelectedIndex = 44 Then

            ListBox1.Items.Clear()
            ' Unlike the set above, this one starts with loadscuk in place of loadsc0, then
            ' loadsc1 to loadsc14: 15 rows, last index 14.
            ListBox1.Items.Add("loadscuk")
            ' Here a screen's number and its row agree: loadsc1 is row 1 and loadsc14 row 14,
            ' which is MaxItem, while in the index-43 set each screen sits one row later.
            ListBox1.Items.Add("loadsc1")
            ListBox1.Items.Add("loadsc2")
            ListBox1.Items.Add("loadsc3")
            ListBox1.Items.Add("loadsc4")
            ListBox1.Items.Add("loadsc5")
            ListBox1.Items.Add("loadsc6")
            ListBox1.Items.Add("loadsc7")
            ListBox1.Items.Add("loadsc8")
            ListBox1.Items.Add("loadsc9")
            ListBox1.Items.Add("loadsc10")
            ListBox1.Items.Add("loadsc11")
            ListBox1.Items.Add("loadsc12")
            ListBox1.Items.Add("loadsc13")
            ListBox1.Items.Add("loadsc14")

            ListBox1.SelectedIndex = 0

            MaxItem = 14

            BT_Back.Enabled = True
            BT_Next.Enabled = True
        ElseIf ComboBox1.SelectedIndex = 45 Then
            ' Indexes 45 to 47 each show a single sprite; 47 is the highest index any branch
            ' handles.
            OneItem("outro")
        ElseIf ComboBox1.SelectedIndex = 46 Then
            ' Index 46 gives splash1 and index 47 gives splash2, so the number in the name is the
            ' index minus 45.
            OneItem("splash1")
        ElseIf ComboBox1.SelectedIndex = 47 Then
            OneItem("splash2")
        End If
    End Sub

End Class
