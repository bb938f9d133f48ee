' Runs a shop where the player spends money on one of six upgrades. On load, the balance comes
' from moneyfinder, and six True/False lines are read from upgrades.txt into the flags. Each
' purchase sets one flag, clears the other five and deducts that upgrade's price. Finish writes
' the flags back in the same order, passes the rounded balance to setmoney and closes the form.
' The read order and the write order must stay identical, because a line's position alone decides
' which flag it fills.
Imports System.IO
Public Class Upgrades
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    ''' <summary>
    ''' One flag per upgrade. Every successful purchase leaves only the bought flag True.
    ''' </summary>
    Private corkgun As Boolean = False
    Private deathray As Boolean = False
    Private uzi As Boolean = False
    Private blessedeggcozy As Boolean = False
    Private nuke As Boolean = False
    Private hadoken As Boolean = False
    Private money As Single
    ''' <summary>
    ''' All six buy buttons share this handler, and the clicked button's Tag picks the upgrade: 1
    ''' cork gun, 2 uzi, 3 death ray, 4 egg cozy, 5 nuke, 6 hadoken. Any other Tag changes nothing
    ''' but the label.
    ''' </summary>
    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyNuke.Click, btnBuyHadoken.Click, btnBuyCorkGun.Click, btnBuyUzi.Click, btnBuyEggCozy.Click, btnBuyDeathRay.Click
        Dim tbtn As Button
        tbtn = sender
        Select Case CInt(tbtn.Tag)
            Case 1
                ' The balance must exceed the price, not just equal it. With money at 500, 500 -
                ' 500 = 0 fails and the purchase is refused; at 501 it succeeds and leaves 1.
                If money - 500 > 0 Then
                    ' Buying an upgrade that is already held does nothing, so its price is not
                    ' taken twice.
                    If corkgun = False Then
                        corkgun = True
                        deathray = False
                        uzi = False
                        blessedeggcozy = False
                        nuke = False
                        hadoken = False
                        money = money - 500
                        btnBuyCorkGun.Text = "Bought"
                    End If
                End If
            Case 2
                If money - 1000 > 0 Then
                    If uzi = False Then
                        uzi = True
                        deathray = False
                        corkgun = False
                        blessedeggcozy = False
                        nuke = False
                        hadoken = False
                        money = money - 1000
                        btnBuyUzi.Text = "Bought"
                    End If
                End If
            Case 3
                If money - 2000 > 0 Then
                    If deathray = False Then
                        deathray = True
                        corkgun = False
                        uzi = False
                        blessedeggcozy = False
                        nuke = False
                        hadoken = False
                        money = money - 2000
                        btnBuyDeathRay.Text = "Bought"
                    End If
                End If
            Case 4
                If money - 5000 > 0 Then
                    If blessedeggcozy = False Then
                        blessedeggcozy = True
                        deathray = False
                        uzi = False
                        corkgun = False
                        nuke = False
                        hadoken = False
                        money = money - 5000
                        btnBuyEggCozy.Text = "Bought"
                    End If
                End If
            Case 5
                If money - 7500 > 0 Then
                    If nuke = False Then
                        nuke = True
                        deathray = False
                        uzi = False
                        blessedeggcozy = False
                        corkgun = False
                        hadoken = False
                        money = money - 7500
                        btnBuyNuke.Text = "Bought"
                    End If
                End If
            Case 6
                If money - 10000 > 0 Then
                    If hadoken = False Then
                        hadoken = True
                        deathray = False
                        uzi = False
                        blessedeggcozy = False
                        nuke = False
                        corkgun = False
                        money = money - 10000
                        btnBuyHadoken.Text = "Bought"
                    End If
                End If
        End Select
        ' The label is refreshed after every click, even when nothing was bought.
        lblYourMoney.Text = "You have $" & money
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        ' FileMode.Create truncates any existing file, so these six lines replace the previous
        ' save.
        Dim fs As New FileStream("upgrades.txt", FileMode.Create, FileAccess.Write)
        Dim sw As New StreamWriter(fs)
        sw.WriteLine(corkgun)
        sw.WriteLine(uzi)
        sw.WriteLine(deathray)
        sw.WriteLine(blessedeggcozy)
        sw.WriteLine(nuke)
        sw.WriteLine(hadoken)
        sw.Close()
        fs.Close()
        ' CInt rounds the Single balance to a whole number.
        setmoney(CInt(money))
        Me.Close()
    End Sub
    Private Sub Upgrades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        money = moneyfinder()
        lblYourMoney.Text = "You have $" & money
        ' FileMode.Open requires upgrades.txt to exist already.
        Dim fs As New FileStream("upgrades.txt", FileMode.Open, FileAccess.Read)
        Dim sr As New StreamReader(fs)
        ' Each line is converted implicitly to Boolean, so it must hold text like the True or
        ' False that btnFinish_Click writes.
        corkgun = sr.ReadLine
        uzi = sr.ReadLine
        deathray = sr.ReadLine
        blessedeggcozy = sr.ReadLine
        nuke = sr.ReadLine
        hadoken = sr.ReadLine
        sr.Close()
        fs.Close()
        ' Only the first True flag in this order gets its button marked as bought.
        If corkgun = True Then
            btnBuyCorkGun.Text = "Bought"
        ElseIf uzi = True Then
            btnBuyUzi.Text = "Bought"
        ElseIf deathray = True Then
            btnBuyDeathRay.Text = "Bought"
        ElseIf blessedeggcozy = True Then
            btnBuyEggCozy.Text = "Bought"
        ElseIf nuke = True Then
            btnBuyNuke.Text = "Bought"
        ElseIf hadoken = True Then
            btnBuyHadoken.Text = "Bought"
        End If
    End Sub

End Class
