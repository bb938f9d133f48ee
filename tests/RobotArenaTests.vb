''' <summary>
''' Plays the robot arena game through its MDI main window. InArena sets the money to 100 in
''' MoneyUpgrades, clears cheat codes, starts a game named Robo and passes the single Arena child to
''' each check. Fight and EnterCode wrap a click in a Dialogs scope, which answers the prompts it
''' raises from the given strings and collects their texts. Money and cheat flags are read back
''' through moneyfinder and the cheatfinder functions and compared with the labels. Ui.Pump is
''' called after changing state outside the forms, before the arena's labels are read.
''' </summary>
Public Class RobotArenaTests

    ''' <summary>
    ''' Every name lblEnemyName may show for an ordinary opponent; the Boss is not among them.
    ''' </summary>
    Private Shared ReadOnly Enemies As String() = {"Bobby", "Jimmy", "Sue", "Tim", "Omega", "XG909746", "Brad", "Kevyn", "Dr.Who", "Random Computer Enemy"}

    ''' <summary>
    ''' Starts the program with its first money and no codes on, starts a game as Robo and hands
    ''' on the arena.
    ''' </summary>
    Private Shared Sub InArena(ByVal check As Action(Of ixsaTia.frmParent, ixsaTia.Arena))
        ' Set before the program starts so each game opens with 100, shown in lblMoney.
        ixsaTia.MoneyUpgrades.setmoney(100)
        Ui.Start(GetType(ixsaTia.frmParent).Assembly,
                 Sub(main)
                     Dim parent = DirectCast(main, ixsaTia.frmParent)
                     ' Clearing codes first keeps cheat flags from an earlier test from deciding
                     ' these fights.
                     parent.mnuClearcodes.PerformClick()
                     Using answers As New Dialogs("Robo")
                         ' Start Game raises the name prompt, which this scope answers with Robo.
                         parent.btnStart.PerformClick()
                     End Using
                     ' Single fails unless exactly one Arena child was opened.
                     check(parent, parent.MdiChildren.OfType(Of ixsaTia.Arena).Single())
                 End Sub)
    End Sub

    ''' <summary>Fights once, answering the bet prompts with these bets, and returns every message.</summary>
    Private Shared Function Fight(ByVal arena As ixsaTia.Arena, ParamArray bets() As String) As List(Of String)
        Using answers As New Dialogs(bets)
            ' Each prompt raised during the fight takes the next bet, so a refused bet is asked
            ' again and uses the following string.
            arena.btnFight.PerformClick()
            Return answers.Texts
        End Using
    End Function

    Private Shared Sub EnterCode(ByVal parent As ixsaTia.frmParent, ByVal code As String)
        Using answers As New Dialogs(code)
            parent.mnuEnterCode.PerformClick()
        End Using
        ' The pump lets the entered code take effect in the arena before the caller fights.
        Ui.Pump()
    End Sub

    <Fact>
    Sub StartShowsMainWindowWithStartGame()
        Ui.Start(GetType(ixsaTia.frmParent).Assembly,
                 Sub(main)
                     Dim parent = Assert.IsType(Of ixsaTia.frmParent)(main)
                     Assert.Equal("BririNo", parent.Text)
                     Assert.Equal("Start Game", parent.btnStart.Text)
                 End Sub)
    End Sub

    <Fact>
    Sub StartGameAsksNameAndOpensArenaInsideMainWindow()
        InArena(Sub(parent, arena)
                    Assert.False(parent.btnStart.Visible)
                    Assert.Same(parent, arena.MdiParent)
                    Assert.Equal("Robo", arena.lblYourName.Text)
                    Assert.Contains(arena.lblEnemyName.Text, Enemies)
                    Assert.NotNull(arena.picEnemyRobot.Image)
                    Assert.Equal({"100", "E"}, {arena.lblMoney.Text, arena.lblRank.Text})
                End Sub)
    End Sub

    <Fact>
    Sub FightAsksBetWithinCapAndMoneyThenSettlesByOdds()
        InArena(Sub(parent, arena)
                    ixsaTia.MoneyUpgrades.setmoney(40)
                    Ui.Pump()
                    Dim enemy = arena.lblEnemyName.Text
                    ' With 40 in hand, 150 is over the cap of 100 and 90 is over the money, so
                    ' both are refused with the same prompt and 30 is taken. A win gives 40 + 30 =
                    ' 70, a loss 40 - 30 = 10, and a draw leaves 40.
                    Dim said = Fight(arena, "150", "90", "30")
                    Assert.Equal(Enumerable.Repeat("Enter bet.  Max bet is 100.", 3), said.Take(3))
                    Dim outcome = said(3)
                    Dim expected = If(outcome = "You Win!", {"70", "1", "0"}, If(outcome = enemy & " Wins", {"10", "0", "1"}, {"40", "0", "0"}))
                    Assert.Contains(outcome, {"You Win!", enemy & " Wins", "Its a Draw!"})
                    Assert.Equal(expected, {arena.lblMoney.Text, arena.lblYourwins.Text, arena.lblEnemyWins.Text})
                    ' The stored money must match the label, for example 40 + 70 - 40 = 70 after a
                    ' win.
                    Assert.Equal(40 + CInt(expected(0)) - 40, ixsaTia.MoneyUpgrades.moneyfinder())
                End Sub)
    End Sub

    <Fact>
    Sub RankRisesWithWinsBringsBossAndHintsCheats()
        InArena(Sub(parent, arena)
                    ' kickbutt wins every fight and fiveforone counts each win as five, so the 35
                    ' fights reach 175 wins.
                    EnterCode(parent, "kickbutt")
                    EnterCode(parent, "fiveforone")
                    Dim ranks As New List(Of String)
                    Dim said As New List(Of String)
                    For bout = 1 To 35
                        ' Bets of 0 keep the money still while every message is gathered in said.
                        said.AddRange(Fight(arena, "0"))
                        ranks.Add(arena.lblRank.Text)
                    Next
                    ' Five wins a fight: 10, 25, 45, 70 and 100 wins come at fights 2, 5, 9, 14 and 20.
                    Assert.Equal("EDDDCCCCBBBBBAAAAAASSSSSSSSSSSSSSSS", String.Concat(ranks))
                    Assert.Equal("Boss", arena.lblEnemyName.Text)
                    Assert.Equal(5, said.Where(Function(t) t = "Rank Up!").Count())
                    ' Each hint carries its code between single quotes, so element 1 of the split
                    ' is the code. The four codes come in this order as the rank rises.
                    Assert.Equal({"kickbutt", "doublemoney!", "alternateyou", "fiveforone"},
                                 said.Where(Function(t) t.StartsWith("You earned a cheat code!")).Select(Function(t) t.Split("'"c)(1)))
                End Sub)
    End Sub

    <Fact>
    Sub BossFightWonPaysTheBetAndLostNamesTheBoss()
        ' The Boss wins most fights on the odds: he is brought back until both outcomes have come.
        InArena(Sub(parent, arena)
                    ixsaTia.MoneyUpgrades.setmoney(5000)
                    Ui.Pump()
                    Dim outcomes As New HashSet(Of String)
                    For bout = 1 To 200
                        ' Setting the private boss field and calling EnemyAppear brings the Boss
                        ' back before every fight of the loop.
                        Ui.SetField(arena, "boss", True)
                        Ui.Handler(arena, "EnemyAppear")
                        Dim before = ixsaTia.MoneyUpgrades.moneyfinder()
                        Dim said = Fight(arena, "10")
                        ' said(0) is the bet prompt and said(1) the outcome. A bet of 10 adds 10
                        ' on a win and takes 10 on a loss; a draw changes nothing and is not
                        ' counted as an outcome.
                        Dim change = If(said(1) = "You Win!", 10, If(said(1) = "Boss Wins", -10, 0))
                        Assert.Equal(before + change, ixsaTia.MoneyUpgrades.moneyfinder())
                        Assert.Equal(CStr(before + change), arena.lblMoney.Text)
                        ' Only a won Boss fight adds a third message, starting You beat the Boss!
                        If change = 10 Then Assert.StartsWith("You beat the Boss!", said(2))
                        If change <> 0 Then outcomes.Add(said(1))
                        If outcomes.Count = 2 Then Return
                    Next
                    ' Reached only when 200 Boss fights did not produce both a win and a loss.
                    Assert.True(False, "the Boss fights did not both win and lose: " & String.Join(", ", outcomes))
                End Sub)
    End Sub

    <Fact>
    Sub BoughtWeaponIsSavedShownAndHandsMoneyBack()
        InArena(Sub(parent, arena)
                    ixsaTia.MoneyUpgrades.setmoney(2000)
                    Ui.Pump()
                    arena.btnUpgrades.PerformClick()
                    Dim shop = parent.MdiChildren.OfType(Of ixsaTia.Upgrades).Single()
                    Assert.Equal("You have $2000", shop.lblYourMoney.Text)
                    shop.btnBuyUzi.PerformClick()
                    shop.btnBuyCorkGun.PerformClick()
                    ' 2000 - 1500 = 500: the two purchases cost 1500 together, and each button
                    ' turns to Bought.
                    Assert.Equal({"Bought", "Bought", "You have $500"}, {shop.btnBuyUzi.Text, shop.btnBuyCorkGun.Text, shop.lblYourMoney.Text})
                    shop.btnBuyDeathRay.PerformClick()
                    shop.btnBuyUzi.PerformClick()
                    ' With 500 left the Death Ray stays Buy, and a second click on the bought Uzi
                    ' takes nothing.
                    Assert.Equal({"Buy", "You have $500"}, {shop.btnBuyDeathRay.Text, shop.lblYourMoney.Text})
                    shop.btnFinish.PerformClick()
                    Assert.False(shop.Visible)
                    ' Finish writes upgrades.txt with six flags, one per line; after these
                    ' purchases only the first is True.
                    Assert.Equal({"True", "False", "False", "False", "False", "False"}, IO.File.ReadAllLines("upgrades.txt"))
                    Ui.Pump()
                    Assert.Equal({"Your current weapon is: the corkgun", "500"}, {arena.lblWeaponHeld.Text, arena.lblMoney.Text})

                    arena.btnUpgrades.PerformClick()
                    shop = parent.MdiChildren.OfType(Of ixsaTia.Upgrades).Single()
                    ' A new shop opened later still shows the bought item, and buying it again
                    ' leaves the money at 500.
                    Assert.Equal("Bought", shop.btnBuyCorkGun.Text)
                    shop.btnBuyCorkGun.PerformClick()
                    Assert.Equal("You have $500", shop.lblYourMoney.Text)
                End Sub)
    End Sub

    <Fact>
    Sub WeaponBonusRaisesOddsOfWinning()
        ' The hadoken adds 30 to your roll of 1 to 101: about three fights in four are won with it,
        ' one in two without. Bets of 0 keep the money as it is.
        Dim wins = 0
        ' Two program runs of 100 fights each give 200 in all; the range 125 to 200 leaves room
        ' for chance around 150.
        For Each round In {1, 2}
            InArena(Sub(parent, arena)
                        ' Writing the file directly with the sixth flag True gives the hadoken
                        ' without buying it, and the pump lets the arena read it.
                        IO.File.WriteAllLines("upgrades.txt", {"False", "False", "False", "False", "False", "True"})
                        Ui.Pump()
                        Assert.Equal("Your current weapon is: the hadoken", arena.lblWeaponHeld.Text)
                        For bout = 1 To 100
                            Fight(arena, "0")
                        Next
                        wins += CInt(arena.lblYourwins.Text)
                    End Sub)
        Next
        Assert.InRange(wins, 125, 200)
    End Sub

    <Fact>
    Sub CheatCodesChangeFightsUntilCleared()
        InArena(Sub(parent, arena)
                    ' Codes are matched by case: KICKBUTT gets one message and leaves the first
                    ' cheat off.
                    Using answers As New Dialogs("KICKBUTT")
                        parent.mnuEnterCode.PerformClick()
                        Assert.Single(answers.Texts)
                    End Using
                    Assert.False(CBool(ixsaTia.MoneyUpgrades.cheatfinder1()))

                    EnterCode(parent, "kickbutt")
                    For bout = 1 To 3
                        ' With kickbutt every fight is won, so three bets of 10 take 100 to 130.
                        Assert.Equal("You Win!", Fight(arena, "10")(1))
                    Next
                    Assert.Equal({"130", "3"}, {arena.lblMoney.Text, arena.lblYourwins.Text})
                    EnterCode(parent, "doublemoney!")
                    EnterCode(parent, "fiveforone")
                    Fight(arena, "10")
                    ' doublemoney! doubles the 10 won to 20 and fiveforone counts the win as five:
                    ' 130 + 20 = 150 money and 3 + 5 = 8 wins.
                    Assert.Equal({"150", "8"}, {arena.lblMoney.Text, arena.lblYourwins.Text})
                    Dim robot = arena.picYourRobot.Image
                    EnterCode(parent, "alternateyou")
                    Assert.NotSame(robot, arena.picYourRobot.Image)
                    ' The new picture is loaded once, not again on every tick.
                    robot = arena.picYourRobot.Image
                    Ui.Pump()
                    Assert.Same(robot, arena.picYourRobot.Image)

                    parent.mnuClearcodes.PerformClick()
                    ' Clear codes turns all four cheat flags off together.
                    Assert.False(CBool(ixsaTia.MoneyUpgrades.cheatfinder1()) Or CBool(ixsaTia.MoneyUpgrades.cheatfinder2()) Or
                                 CBool(ixsaTia.MoneyUpgrades.cheatfinder3()) Or CBool(ixsaTia.MoneyUpgrades.cheatfinder4()))
                End Sub)
    End Sub

    <Fact>
    Sub InformationAndCreditsShowTheirTexts()
        Ui.Run(Sub()
                   Dim parent As New ixsaTia.frmParent
                   parent.Show()
                   Using answers As New Dialogs()
                       For Each item In {parent.mnuBackgroundInfo, parent.mnuInstuctions, parent.mnuRank, parent.mnuValrito, parent.mnuMe}
                           item.PerformClick()
                       Next
                       ' Each text is cut to the length of its expected start, or kept whole if
                       ' shorter, so only the opening words of the five menu texts are compared,
                       ' in menu order.
                       Assert.Equal({"You are a Robot Commander", "You are the commander of the Red Robot.", "In order to be the best",
                                     "Kudos to Robin", "I rule!"}, answers.Texts.Select(Function(t, i) t.Substring(0, Math.Min(t.Length, {25, 39, 23, 14, 7}(i)))))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub ExitAndGameOverEndProgram()
        Ui.Ending("ixsaTia.exe", "mnuExit_Click")
        ' The money is set to 0 before the fight, and a bet of 0 then leads to game over, so the
        ' last output ends with You lose.
        Dim said = Ui.Ending("ixsaTia.exe", "btnStart_Click1", "=Robo", "btnUpgrades_Click", "money=0", "btnFinish_Click", "btnFight_Click", "=0")
        Assert.EndsWith("You lose", said.Trim())
    End Sub
End Class
