''' <summary>
''' Holds game state shared across forms: a money balance that starts at 100, plus four Boolean
''' flags. Each flag has a Sub that sets it and a Function that reads it back. The reader Functions
''' have no As clause, so they return Object. Money is only read or replaced here, so callers must
''' work out any new total themselves.
''' </summary>
Module MoneyUpgrades
    Dim money As Integer = 100
    Dim kickbutt, doublemoney, alternateyou, fiveforone As Boolean
    Function moneyfinder() As Integer
        moneyfinder = money
    End Function
    Sub setmoney(ByVal cash As Integer)
        money = cash
    End Sub
    Sub cheat1(ByVal cheat1 As Boolean)
        kickbutt = cheat1
    End Sub
    Function cheatfinder1()
        cheatfinder1 = kickbutt
    End Function
    Sub cheat2(ByVal cheat2 As Boolean)
        doublemoney = cheat2
    End Sub
    Function cheatfinder2()
        cheatfinder2 = doublemoney
    End Function
    Sub cheat3(ByVal cheat3 As Boolean)
        alternateyou = cheat3
    End Sub
    Function cheatfinder3()
        cheatfinder3 = alternateyou
    End Function
    Sub cheat4(ByVal cheat4 As Boolean)
        fiveforone = cheat4
    End Sub
    Function cheatfinder4()
        cheatfinder4 = fiveforone
    End Function
End Module
