Public Class frmBearInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The three picture handlers differ only in the color string, so keep them in step when the
    ''' flow changes.
    ''' </summary>
    Private Sub picBlackBear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBlackBear.Click

        'Set the color.
        SetColor("Black")

        'Load the next screen.
        Dim frmBearInfo2 As New frmBearInfo2
        frmBearInfo2.Show()

        ' Hide keeps this form in memory, so the hidden window stays alive after the next screen
        ' opens, and Restart shows it again.
        Me.Hide()

    End Sub

    Private Sub picBrownBear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBrownBear.Click

        'Set the color.
        SetColor("Brown")

        'Load the next screen.
        Dim frmBearInfo2 As New frmBearInfo2
        frmBearInfo2.Show()
        Me.Hide()

    End Sub

    Private Sub picWhiteBear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picWhiteBear.Click
        'Set the color.
        SetColor("White")

        'Load the next screen.
        Dim frmBearInfo2 As New frmBearInfo2
        frmBearInfo2.Show()
        Me.Hide()
    End Sub
    Private Sub lblBlack_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBlack.MouseHover
        'When the user hovers over the Black label, the Black label informs them to click the picture. The other two labels are changed back to their original content.

        lblBlack.Text = "Click the picture."
        ' MouseHover fires only when the pointer enters, so the hint stays until another label is
        ' hovered. These reset texts must match the texts set in the designer.
        lblBrown.Text = "Brown"
        lblWhite.Text = "White"
        lblWhatColor.Text = "What color is your bear?"
    End Sub

    Private Sub lblBrown_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBrown.MouseHover
        'When the user hovers over the Brown label, the Brown label will inform them to click the picture. The other two labels are changed back to their original content.

        lblBrown.Text = "Click the picture."
        lblBlack.Text = "Black"
        lblWhite.Text = "White"
        lblWhatColor.Text = "What color is your bear?"
    End Sub

    Private Sub lblWhite_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWhite.MouseHover
        'When the user hovers over the White label, the White label will inform them to click the Picture. The other two labels are changed back to their original content.

        lblWhite.Text = "Click the picture."
        lblBlack.Text = "Black"
        lblBrown.Text = "Brown"
        lblWhatColor.Text = "What color is your bear?"
    End Sub

    Private Sub lblWhatColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWhatColor.MouseHover
        'This tells the user what to do with the form.

        lblWhatColor.Text = "Click on the picture that corresponds with the color of your bear."
        lblBlack.Text = "Black"
        lblBrown.Text = "Brown"
        lblWhite.Text = "White"
    End Sub

    ''' <summary>
    ''' ControlBox is False, so this menu item is the only way to leave this window. End stops the
    ''' program at once and does not raise the forms' closing events.
    ''' </summary>
    Private Sub mnuExit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExit1.Click
        'This will close the program.

        End

    End Sub
End Class
