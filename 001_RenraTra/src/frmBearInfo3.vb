''' <summary>
''' Asks how long the user has had their bear. Hovering over a hint label shows that label's short
''' hint and blanks the other two, while hovering over the question swaps in instructions. Clicking
''' one of the three age labels passes "New", "Middle Aged" or "Old" to SetAge, shows a new
''' frmBearInfo4 and closes this form. The exit menu item ends the whole program.
''' </summary>
Public Class frmBearInfo3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim strBearAge As String

    ''' <summary>
    ''' Each age label passes its choice to SetAge before opening the next screen, then closes this
    ''' form.
    ''' </summary>
    Private Sub lblNewBear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNewBear.Click
        SetAge("New")
        ' The next form is created and shown before this one closes, so one window stays open
        ' across the switch.
        Dim frmBearInfo4 As New frmBearInfo4
        frmBearInfo4.Show()
        Me.Close()
    End Sub

    Private Sub lblMiddleAged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMiddleAged.Click
        SetAge("Middle Aged")
        Dim frmBearInfo4 As New frmBearInfo4
        frmBearInfo4.Show()
        Me.Close()
    End Sub

    Private Sub lblOldBear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOldBear.Click
        SetAge("Old")
        Dim frmBearInfo4 As New frmBearInfo4
        frmBearInfo4.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each hover handler sets all four texts, so only one hint is visible at a time and the
    ''' question is put back after the instructions replaced it.
    ''' </summary>
    Private Sub lblNewChange_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNewChange.MouseHover
        lblNewChange.Text = "Just get it?"
        lblMiddleChange.Text = ""
        lblOldChange.Text = ""
        lblHowOld.Text = "How long have you had your bear?"
    End Sub

    Private Sub lblMiddleChange_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMiddleChange.MouseHover
        lblNewChange.Text = ""
        lblMiddleChange.Text = "Have had it for a while?"
        lblOldChange.Text = ""
        lblHowOld.Text = "How long have you had your bear?"
    End Sub

    Private Sub lblOldChange_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOldChange.MouseHover
        lblNewChange.Text = ""
        lblMiddleChange.Text = ""
        lblOldChange.Text = "An antique?"
        lblHowOld.Text = "How long have you had your bear?"
    End Sub

    ''' <summary>
    ''' This handler blanks all three hints so that only the instructions show.
    ''' </summary>
    Private Sub lblHowOld_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHowOld.MouseHover
        lblHowOld.Text = "Click on the label that corresponds with the age of your bear."
        lblNewChange.Text = ""
        lblMiddleChange.Text = ""
        lblOldChange.Text = ""
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form, and skips the usual form
    ''' closing events.
    ''' </summary>
    Private Sub mnuExit3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit3.Click
        End
    End Sub
End Class
