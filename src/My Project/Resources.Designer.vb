Namespace My.Resources

    ''' <summary>
    ''' The sprites of src/Resources, embedded through Resources.resx and read by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("_APP__Sprite_Viewer__v1._0_.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property intro1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("intro1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property intro2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("intro2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property intro3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("intro3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property intro4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("intro4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chit() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("chit"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property circle() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("circle"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cring() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cring"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property down() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("down"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downl() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("downl"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("downr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property left() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("left"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property right() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("right"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property square() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("square"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property triang() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("triang"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property up() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("up"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upl() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("upl"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("upr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bum2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bum2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bum1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bum1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blkdot() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("blkdot"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cdback() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cdback"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd9s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd9s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd9h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd9h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd9d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd9d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd9c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd9c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd8s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd8s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd8h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd8h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd8d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd8d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd8c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd8c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd7s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd7s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd7h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd7h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd7d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd7d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd7c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd7c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd6s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd6s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd6h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd6h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd6d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd6d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd6c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd6c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd5s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd5s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd5h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd5h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd5d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd5d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd5c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd5c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd4s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd4s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd4h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd4h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd4d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd4d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd4c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd4c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd3s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd3s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd3h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd3h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd3d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd3d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd3c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd3c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd2s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd2s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd2h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd2h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd2d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd2d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd2c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd2c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd1s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd1s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd1h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd1h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd1d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd1d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd1c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd1c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd13s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd13s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd13h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd13h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd13d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd13d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd13c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd13c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd12s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd12s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd12h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd12h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd12d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd12d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd12c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd12c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd11s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd11s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd11h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd11h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd11d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd11d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd11c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd11c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd10s() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd10s"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd10h() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd10h"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd10d() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd10d"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cd10c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cd10c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thumbup() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("thumbup"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thumbdn() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("thumbdn"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property goodcha() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("goodcha"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dpad_lr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("dpad_lr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dpad_64() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("dpad_64"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property badchat() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("badchat"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property brboat() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("brboat"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property brfly() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("brfly"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bronze() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bronze"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property goboat() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("goboat"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gold() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gold"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property golfly() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("golfly"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property naward() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("naward"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nawtxt() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("nawtxt"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ribb() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ribb"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ribbw() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ribbw"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property silboat() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("silboat"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property silfly() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("silfly"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property silver() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("silver"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tvbase() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("tvbase"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tvcorn() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("tvcorn"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backgnd() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("backgnd"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property black() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("black"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dark() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("dark"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DUALITY() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("DUALITY"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ex1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ex1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ex2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ex2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ex3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ex3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ex4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ex4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Health() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Health"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property layer() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("layer"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property light() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("light"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property power() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("power"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rockshp() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rockshp"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shoot() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("shoot"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thrustG() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("thrustG"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property white() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("white"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bee1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bee1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bee2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bee2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property beea() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("beea"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bumble() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bumble"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exitw() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("exitw"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exity() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("exity"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flwr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("flwr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flwra() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("flwra"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ghost() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ghost"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hiscorew() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hiscorew"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hiscorey() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hiscorey"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hive() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hive"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hon() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hon"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property leaf() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("leaf"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property playw() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("playw"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property playy() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("playy"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sky() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("sky"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thorn() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("thorn"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timer() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("timer"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tvl() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("tvl"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tvr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("tvr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm01() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm01"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm02() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm02"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm03() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm03"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm04() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm04"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm05() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm05"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm06() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm06"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm07() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm07"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm08() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm08"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm09() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm09"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm10() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm10"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm11() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm11"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property explm12() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("explm12"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property force() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("force"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ship() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ship"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ship2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ship2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ship3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ship3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shoot_1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("shoot_1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shpnorm() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("shpnorm"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shpwarp() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("shpwarp"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thrust() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("thrust"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property title() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("title"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warp() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("warp"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AirLogo() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("AirLogo"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backbet() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("backbet"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property butnA() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("butnA"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property butnAo() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("butnAo"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property butnB() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("butnB"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property butnBo() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("butnBo"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property butnC() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("butnC"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ric1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ric1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ric2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ric2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ric3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ric3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ric4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ric4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ric5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ric5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bckgrnd() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bckgrnd"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blue() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bride8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bride8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bushes() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bushes"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fen() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("fen"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gride8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("gride8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hrs8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hrs8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pole2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pole2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pride8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pride8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rride8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("rride8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trees() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("trees"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yride8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("yride8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property addcoin() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("addcoin"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backcyan() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("backcyan"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backred() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("backred"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deal() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("deal"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property holdmid() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("holdmid"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property holdoff() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("holdoff"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property holdon() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("holdon"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ball() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ball"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nib() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("nib"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race00() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race00"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race01() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race01"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race02() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race02"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race03() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race03"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race04() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race04"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race05() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race05"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race06() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race06"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race07() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race07"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race08() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race08"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race09() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race09"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race10() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race10"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race11() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race11"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property race12() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("race12"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace00() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace00"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace01() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace01"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace02() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace02"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace03() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace03"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace04() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace04"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace05() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace05"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace06() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace06"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace07() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace07"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace08() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace08"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace09() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace09"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace10() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace10"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace11() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace11"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace12() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace12"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace13() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace13"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace14() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace14"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace15() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace15"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace16() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace16"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace17() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace17"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace18() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace18"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace19() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace19"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace20() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace20"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace21() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace21"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace22() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace22"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace23() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace23"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xrace24() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("xrace24"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property roulbla() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("roulbla"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property roulgre() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("roulgre"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property roulred() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("roulred"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fire() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("fire"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nmef() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("nmef"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cbarl() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cbarl"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cbarm() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cbarm"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cbarr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cbarr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hbarl() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hbarl"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hbarm() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hbarm"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hbarr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hbarr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hi_a() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hi_a"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hi_c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hi_c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property un_a() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("un_a"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property un_c() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("un_c"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pa() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pa"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pm2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pm2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pm3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("pm3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ps1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ps2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ps3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hi_b() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("hi_b"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property un_b() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("un_b"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kami() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("kami"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ship_x() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ship_x"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ufo() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("ufo"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bstars() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bstars"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fstar() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("fstar"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splsh() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("splsh"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bar1_o() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bar1_o"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bar2_o() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bar2_o"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bell() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("bell"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cherry() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("cherry"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property grapes() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("grapes"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property r_69() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("r_69"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4rip() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("4rip"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4spider() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("4spider"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4weed() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("4weed"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5cross() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("5cross"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5cross2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("5cross2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5cross3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("5cross3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5gun() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("5gun"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6africa() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("6africa"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6aztec() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("6aztec"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6clown() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("6clown"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6crown() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("6crown"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7cross() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("7cross"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7cross2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("7cross2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7cross3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("7cross3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7mary() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("7mary"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8gun() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8gun"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8poker() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8poker"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8sa() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8sa"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8sa2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8sa2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8sa3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8sa3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8santos() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8santos"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8westsd() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("8westsd"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9bullt() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9bullt"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9crown() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9crown"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9gun() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9gun"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9gun2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9gun2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9homby() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9homby"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9rasta() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("9rasta"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10ls() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10ls"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10ls2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10ls2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10ls3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10ls3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10ls4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10ls4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10ls5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10ls5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10og() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10og"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10weed() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("10weed"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11dice() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11dice"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11dice2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11dice2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11ggift() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11ggift"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11grov2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11grov2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11grov3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11grov3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11grove() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11grove"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11jail() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("11jail"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12angel() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12angel"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12bndit() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12bndit"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12cross() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12cross"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12dager() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12dager"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12maybr() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12maybr"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12myfac() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("12myfac"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eax() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("eax"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc0() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc0"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc2"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc3() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc3"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc4() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc4"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc5() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc5"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc6() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc6"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc7() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc7"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc8() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc8"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc9() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc9"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc10() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc10"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc11() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc11"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc12() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc12"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc13() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc13"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loadsc14() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("loadsc14"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nvidia() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("nvidia"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property title_pc_EU() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("title_pc_EU"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property title_pc_US() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("title_pc_US"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property load0uk() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("load0uk"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property outro() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("outro"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash1() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash1"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash2() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash2"), Bitmap)
            End Get
        End Property
    End Module
End Namespace
