' Acts as the program's main window and entry point. It rewrites an upgrades file when it loads
' and opens the Arena form inside itself when Start is clicked. Through its menu, the user can
' switch the four MoneyUpgrades flags on with typed codes or clear them all. Most other menu items
' only show fixed message boxes. The flags live in the shared module, so changes made here reach
' any form that reads them through the cheatfinder functions.
Imports System.IO
Public Class frmParent
    Inherits System.Windows.Forms.Form
    Dim code, compname, yourname As String
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for its UI thread, and dialogs such as
    ''' InputBox and MessageBox rely on it. Application.Run keeps the message loop going until this
    ''' form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmParent)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region
    ''' <summary>
    ''' End stops the process at once, without raising the usual form closing events.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub mnuInstuctions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInstuctions.Click
        MessageBox.Show("You are the commander of the Red Robot.  You must beat you oppents in Arena battles.  Buy upgrades to improve your odds of winning.  Fights are based all on statistics.", "Instuctions")
    End Sub

    Private Sub mnuBackgroundInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackgroundInfo.Click
        MessageBox.Show("You are a Robot Commander here on Earth in the Year 2607.  Everyone has turned to Robot Battles for betting and sport.  Robot Battles are held in Arenas, giant domes where people can come and watch the fights.  As an up and coming Robot Commander you must win your way through battles against your enemies in the Arena.  Good Luck!", "Background")
    End Sub

    Private Sub mnuEnterCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEnterCode.Click
        'allows the user to input cheats
        Dim kickbuttMode As Boolean = False 'kickbutt mode toggle
        Dim doubleMoneyMode As Boolean = False 'double money mode toggle
        Dim alternateYouMode As Boolean = False 'alternate you toggle
        Dim fiveForOneMode As Boolean = False 'extra wins toggle
        ' If the user cancels the prompt, InputBox returns an empty string, which matches no code,
        ' so no flag changes.
        code = InputBox("Enter code", "Codes")
        ' Each If can only set its own flag to True. Typing a code never switches any flag off, so
        ' earlier codes stay on until Clear codes is used.
        If code = "kickbutt" Then
            kickbuttMode = True
            MessageBox.Show("Cheat accepted!  Kickbutt mode on!", "Cheat is good")
            cheat1(kickbuttMode)
        End If
        If code = "doublemoney!" Then
            doubleMoneyMode = True
            MessageBox.Show("Cheat accepted!  Double money mode on!", "Cheat is good")
            cheat2(doubleMoneyMode)
        End If
        If code = "alternateyou" Then
            alternateYouMode = True
            MessageBox.Show("Cheat accepted!  Your robot is now different!", "Cheat is good")
            cheat3(alternateYouMode)
        End If
        If code = "fiveforone" Then
            fiveForOneMode = True
            MessageBox.Show("Cheat accepted!  You now get extra wins!", "Cheat is good")
            cheat4(fiveForOneMode)

        End If
    End Sub


    Private Sub btnStart_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Hiding the button means Start can't open a second Arena form.
        btnStart.Visible = False
        Dim arenaForm As New Arena
        ' Setting MdiParent shows the Arena inside this window. It only works if this form is an
        ' MDI container; otherwise the assignment throws.
        arenaForm.MdiParent = Me
        arenaForm.Show()

    End Sub

    Private Sub frmParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'when the application starts it writes all the false values so that nothing is irregular when the game starts
        Dim tfs As New FileStream("upgrades.txt", FileMode.Create, FileAccess.Write)
        Dim tw As New StreamWriter(tfs)

        tw.WriteLine(False)
        tw.WriteLine(False)
        tw.WriteLine(False)
        tw.WriteLine(False)
        tw.WriteLine(False)
        tw.WriteLine(False)

        ' Closing the writer flushes its buffered text to the stream before the stream itself is
        ' closed.
        tw.Close()
        tfs.Close()
    End Sub

    Private Sub mnuRank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRank.Click
        MessageBox.Show("In order to be the best you most rise up through the ranks.  You start out at rank E and progress up to S were only the best are allowed.  You rise in rank after you have won so many times.", "Rank Info")
    End Sub

    Private Sub mnuClearcodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearcodes.Click
        ' All four flags are cleared here, but the money balance is left as it is.
        cheat1(False)
        cheat2(False)
        cheat3(False)
        cheat4(False)
    End Sub

    Private Sub mnuValrito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuValrito.Click
        MessageBox.Show("Kudos to Robin for helping me with the sounds", "Thanks Robin!")
    End Sub

    Private Sub mnuMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMe.Click
        MessageBox.Show("I rule!  This program was concieved,typed,edited,and perfected (except for the sound which Robin helped on!) by me, Alex Doe.", "I rule!")
    End Sub
End Class
