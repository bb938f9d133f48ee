' Runs a betting robot fight. Each Fight click rolls your odds, raised by the weapon you hold,
' against the enemy's odds. It then takes a bet capped by your rank and your money, and settles
' it. Money is kept in step with MoneyUpgrades: setmoney sends it out, and each timer tick reads
' it back from moneyfinder. Each tick also reloads the six weapon flags from upgrades.txt and the
' four cheat flags. Wins raise the rank at fixed totals, rank 6 brings the boss, and EnemyAppear
' picks the next opponent after every fight.
Imports System.IO
Public Class Arena

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' compname is set by EnemyAppear and shown in the loss message. yourname is asked for once, on
    ''' load.
    ''' </summary>
    Dim compname, yourname As String
    ''' <summary>
    ''' Weapon flags are refreshed from upgrades.txt on each tick. They are checked in order 1 to 6,
    ''' so the lowest-numbered flag that is set decides the weapon.
    ''' </summary>
    Dim upgrade1, upgrade2, upgrade3, upgrade4, upgrade5, upgrade6 As Boolean
    Dim SoundInst As New SoundClass
    ''' <summary>
    ''' Starting purse. The game ends when it is zero or less after a fight.
    ''' </summary>
    Dim money As Integer = 100
    ''' <summary>
    ''' boss is set on reaching rank 6 and cleared by a normal win against the boss. The other four
    ''' are copied from MoneyUpgrades' cheat flags on each tick.
    ''' </summary>
    Dim boss, kickbutt, doublemoney, alternateyou, fiveforone As Boolean
    ''' <summary>
    ''' The name is asked for before EnemyAppear, which puts it on the label. setmoney passes the
    ''' starting 100 before the first tick overwrites money from moneyfinder.
    ''' </summary>
    Private Sub Arena_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        yourname = InputBox("Enter Your Robot's Name", "Name")
        EnemyAppear()
        MoneyUpgrades.setmoney(money)
    End Sub

    Private Sub btnFight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFight.Click
        Randomize()
        Dim mybet As Integer
        Dim myodds, enemyodds As Integer
        ' Rnd is in [0,1), so 100*Rnd()+1 lies in [1,101) and CInt rounds it to 1..101. For
        ' example, 100.6 becomes 101. The weapon held adds its bonus to your odds.
        myodds = UpgradesOddsCalculator(CInt(100 * Rnd() + 1))
        enemyodds = CInt(100 * Rnd() + 1)
        ' Static locals keep the win counts and the rank across clicks for the life of the form.
        Static yourwins As Integer
        Static enemywins As Integer
        Static rank As Single = 1
        ' The boss bonus puts enemy odds in 51..151, while your odds reach at most 131 even with
        ' the +30 weapon.
        If boss = True Then
            enemyodds = enemyodds + 50
        End If
        ' Asks again until the bet is not negative and fits both the rank's cap and the current
        ' money. Rank only takes the values 1..6, and each has its own prompt.
        Do
            If rank = 1 Then
                Do
                    mybet = Val(InputBox("Enter bet.  Max bet is 100.", "Bets"))
                Loop Until mybet <= 100
            End If
            If rank = 2 Then
                Do
                    mybet = Val(InputBox("Enter bet.  Max bet is 500.", "Bets"))
                Loop Until mybet <= 500
            End If
            If rank = 3 Then
                Do
                    mybet = Val(InputBox("Enter bet.  Max bet is 1000.", "Bets"))
                Loop Until mybet <= 1000
            End If
            If rank = 4 Then
                Do
                    mybet = Val(InputBox("Enter bet.  Max bet is 2000.", "Bets"))
                Loop Until mybet <= 2000
            End If
            If rank = 5 Then
                Do
                    mybet = Val(InputBox("Enter bet.  Max bet is 5000.", "Bets"))
                Loop Until mybet <= 5000
            End If
            If rank = 6 Then
                mybet = Val(InputBox("Enter bet.  No max bet.", "Bets"))
            End If
        Loop Until mybet <= money And mybet >= 0
        ' Without kickbutt, higher odds win, lower odds lose, and equal odds are a draw that
        ' leaves money alone. For example, a roll of 60 with the uzi gives 70; against 65 that
        ' wins, so a bet of 50 takes 100 to 150, or to 200 with doublemoney.
        If kickbutt = False Then
            If myodds > enemyodds Then
                SoundInst.PlaySoundFile("win.wav")
                MessageBox.Show("You Win!", "Winner")
                ' With fiveforone, one win counts as five toward the rank and cheat thresholds.
                If fiveforone = False Then
                    yourwins = yourwins + 1
                End If
                If fiveforone = True Then
                    yourwins = yourwins + 5
                End If
                money = money + mybet
                MoneyUpgrades.setmoney(money)
                If boss = True Then
                    MessageBox.Show("You beat the Boss!  Keep playing to earn cheats!  You are the best", "YES!")
                    boss = False
                End If
            ElseIf myodds < enemyodds Then
                SoundInst.PlaySoundFile("death.wav")
                MessageBox.Show(compname + " Wins", "Winner")
                enemywins = enemywins + 1
                money = money - mybet
            Else
                MessageBox.Show("Its a Draw!", "Winner")
            End If
        End If
        ' kickbutt skips the odds comparison entirely, so every fight is won and the boss flag is
        ' not cleared.
        If kickbutt = True Then
            SoundInst.PlaySoundFile("win.wav")
            MessageBox.Show("You Win!", "Winner")
            If fiveforone = False Then
                yourwins = yourwins + 1
            End If
            If fiveforone = True Then
                yourwins = yourwins + 5
            End If
            money = money + mybet
        End If
        ' After a win the bet is added once more, so a won bet pays twice.
        If doublemoney = True And (kickbutt = True Or myodds > enemyodds) Then
            money = money + mybet
        End If
        lblMoney.Text = money
        ' The timer replaces money with MoneyUpgrades.moneyfinder on each tick, so every change
        ' here is passed on through setmoney before a message box lets the timer tick.
        MoneyUpgrades.setmoney(money)
        lblEnemyWins.Text = enemywins
        lblYourwins.Text = yourwins
        ' The thresholds are compared with equality against the running win total. Rank 6 removes
        ' the bet cap in the loop above and sets boss, so the next EnemyAppear shows the boss.
        If yourwins = 10 Then
            MessageBox.Show("Rank Up!", "Rank Up!")
            rank = 2
            lblRank.Text = "D"
        End If
        If yourwins = 25 Then
            MessageBox.Show("Rank Up!", "Rank Up!")
            rank = 3
            lblRank.Text = "C"
        End If
        If yourwins = 45 Then
            MessageBox.Show("Rank Up!", "Rank Up!")
            rank = 4
            lblRank.Text = "B"
        End If
        If yourwins = 70 Then
            MessageBox.Show("Rank Up!", "Rank Up!")
            rank = 5
            lblRank.Text = "A"
        End If
        If yourwins = 100 Then
            MessageBox.Show("Rank Up!", "Rank Up!")
            rank = 6
            lblRank.Text = "S"
            boss = True
        End If
        ' These messages only announce the codes. Their effect arrives through the cheatfinder
        ' flags read on each tick.
        If yourwins = 110 Then
            MessageBox.Show("You earned a cheat code!  Type 'kickbutt' to always win!", "Cheat")
        End If
        If yourwins = 125 Then
            MessageBox.Show("You earned a cheat code!  Type 'doublemoney!' to get twice the money for winning!", "Cheat")
        End If
        If yourwins = 150 Then
            MessageBox.Show("You earned a cheat code!  Type 'alternateyou' to get a new version of your robot!", "Cheat")
        End If
        If yourwins = 175 Then
            MessageBox.Show("You earned a cheat code!  Type 'fiveforone' to get extra wins!", "Cheat")
        End If
        ' End stops the whole application at once.
        If money <= 0 Then
            SoundInst.PlaySoundFile("gameover.wav")
            MessageBox.Show("You lose", "Game Over")
            End
        End If
        ' Picks the next opponent. While boss is still set, this shows the boss again.
        EnemyAppear()
    End Sub
    Private Sub btnUpgrades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpgrades.Click
        MoneyUpgrades.setmoney(money)
        ' A new Upgrades form is made on each click and shares this form's MDI parent. setmoney
        ' runs first, so the form starts from the current amount.
        Dim upgradesForm As New Upgrades
        upgradesForm.MdiParent = Me.MdiParent
        upgradesForm.Show()
    End Sub
    ''' <summary>
    ''' Returns the roll plus the bonus of the first flag set, checked in order 1 to 6. For example,
    ''' if upgrade1 and upgrade6 are both set, only +5 is added.
    ''' </summary>
    Function UpgradesOddsCalculator(ByVal yourodds As Single)
        If upgrade1 = True Then
            Return yourodds + 5
        ElseIf upgrade2 = True Then
            Return yourodds + 10
        ElseIf upgrade3 = True Then
            Return yourodds + 15
        ElseIf upgrade4 = True Then
            Return yourodds + 20
        ElseIf upgrade5 = True Then
            Return yourodds + 25
        ElseIf upgrade6 = True Then
            Return yourodds + 30
        Else : Return yourodds
        End If
    End Function
    Sub EnemyAppear()
        ' The last enemy's picture is let go before the next one is loaded.
        If picEnemyRobot.Image IsNot Nothing Then picEnemyRobot.Image.Dispose()
        ' The boss branch loads Boss.jpg and skips the random pick, and it leaves the player's
        ' name label as it was.
        If boss = True Then
            picEnemyRobot.Image = Image.FromFile("Boss.jpg")
            lblEnemyName.Text = "Boss"
            compname = "Boss"
        End If
        If boss = False Then
            Dim picnum As Integer
            Randomize()
            ' Int(10*Rnd()) is 0..9, so picnum is 1..10. A value of 10 falls through to the Else
            ' name and loads EnemyRobot10.jpg.
            picnum = CInt(Int(10 * Rnd()) + 1)
            If picnum = 1 Then
                compname = "Bobby"
            ElseIf picnum = 2 Then
                compname = "Jimmy"
            ElseIf picnum = 3 Then
                compname = "Sue"
            ElseIf picnum = 4 Then
                compname = "Tim"
            ElseIf picnum = 5 Then
                compname = "Omega"
            ElseIf picnum = 6 Then
                compname = "XG909746"
            ElseIf picnum = 7 Then
                compname = "Brad"
            ElseIf picnum = 8 Then
                compname = "Kevyn"
            ElseIf picnum = 9 Then
                compname = "Dr.Who"
            Else : compname = "Random Computer Enemy"
            End If
            picEnemyRobot.Image = Image.FromFile("EnemyRobot" + CStr(picnum) + ".jpg")
            lblEnemyName.Text = compname
            lblYourName.Text = yourname
        End If
    End Sub

    Private Sub timTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timTimer.Tick
        ' Money is read back on each tick, so amounts changed through MoneyUpgrades, such as by
        ' purchases, show up here.
        money = MoneyUpgrades.moneyfinder
        lblMoney.Text = money

        Dim reader As StreamReader
        Dim readstream As FileStream
        ' upgrades.txt must exist and hold six lines that CBool can convert. Otherwise the tick
        ' throws FileNotFoundException or InvalidCastException.
        readstream = New FileStream("upgrades.txt", FileMode.Open, FileAccess.Read)
        reader = New StreamReader(readstream)
        upgrade1 = CBool(reader.ReadLine)
        upgrade2 = CBool(reader.ReadLine)
        upgrade3 = CBool(reader.ReadLine)
        upgrade4 = CBool(reader.ReadLine)
        upgrade5 = CBool(reader.ReadLine)
        upgrade6 = CBool(reader.ReadLine)
        reader.Close()
        readstream.Close()
        ' The label uses the same priority order as UpgradesOddsCalculator, so it names the weapon
        ' whose bonus actually applies.
        If upgrade1 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the corkgun"
        ElseIf upgrade2 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the uzi"
        ElseIf upgrade3 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the death ray"
        ElseIf upgrade4 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the blessedeggcozy"
        ElseIf upgrade5 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the nuke"
        ElseIf upgrade6 = True Then
            lblWeaponHeld.Text = "Your current weapon is: the hadoken"
        Else : lblWeaponHeld.Text = "Your current weapon is: nothing"
        End If
        ' alternateyou still holds the previous tick's value here, because the cheats are refreshed
        ' below, so the picture is loaded once, on the tick that finds the code newly entered.
        If alternateyou = False And MoneyUpgrades.cheatfinder3 = True Then
            picYourRobot.Image = Image.FromFile("AlternateYouRobot.jpg")
        End If
        kickbutt = MoneyUpgrades.cheatfinder1
        doublemoney = MoneyUpgrades.cheatfinder2
        alternateyou = MoneyUpgrades.cheatfinder3
        fiveforone = MoneyUpgrades.cheatfinder4
    End Sub
End Class
