Partial Public Class frmBearInfo2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub picSmallBear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSmallBear.Click

        'When the user clicks the picture of the small bear: (1) it will call the procedure and set the value of size to "small" and (2) it 
        'will open up frmBearInfo3 so that the user can see questions about what they want the personality of their bear to reflect
        SetSize("Small")
        ' The exact text passed to SetSize, capitalised as "Small", "Medium" or "Large", is what
        ' gets recorded. It is set before the next screen opens, and a new frmBearInfo3 is created
        ' on every click.
        Dim frmBearInfo3 As New frmBearInfo3
        frmBearInfo3.Show()
        ' Nothing shows this form again, so it is closed.
        Me.Close()
    End Sub

    Private Sub picMediumBear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMediumBear.Click

        'When the user clicks the picture of the medium bear: (1) it will call the procedure and set the value of size to "medium" and (2) it 
        'will open up frmBearInfo3 so that the user can see questions about what they want the personality of their bear to reflect
        SetSize("Medium")
        Dim frmBearInfo3 As New frmBearInfo3
        frmBearInfo3.Show()
        Me.Close()
    End Sub

    Private Sub picLargeBear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLargeBear.Click

        'When the user clicks the picture of the large bear: (1) it will call the procedure and set the value of size to "large" and (2) it 
        'will open up frmBearInfo3 so that the user can see questions about what they want the personality of their bear to reflect
        SetSize("Large")
        Dim frmBearInfo3 As New frmBearInfo3
        frmBearInfo3.Show()
        Me.Close()
    End Sub

    Private Sub lblSmall_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSmall.MouseHover

        'If the user hovers the mouse cursor over the label "Small" then the text will display an instruction telling them to click on the picture
        lblSmall.Text = "Click the picture."
        ' The hint is never cleared when the mouse leaves, so each hover restores the other labels
        ' to their designer text so that only one hint shows at a time.
        lblMedium.Text = "Medium"
        lblLarge.Text = "Large"
        lblWhatSize.Text = "What size is your bear?"
    End Sub

    Private Sub lblMedium_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMedium.MouseHover

        'If the user hovers the mouse cursor over the label "Medium" then the text will display an instruction telling them to click on the picture
        lblMedium.Text = "Click the picture."
        lblSmall.Text = "Small"
        lblLarge.Text = "Large"
        lblWhatSize.Text = "What size is your bear?"
    End Sub

    Private Sub lblLarge_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLarge.MouseHover

        'If the user hovers the mouse cursor over the label "Large" then the text will display an instruction telling them to click on the picture
        lblLarge.Text = "Click the picture."
        lblSmall.Text = "Small"
        lblMedium.Text = "Medium"
        lblWhatSize.Text = "What size is your bear?"
    End Sub

    Private Sub lblWhatSize_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWhatSize.MouseHover

        'If the user hovers the mouse cursor over the label "What size is your bear?" then the text will display an instruction telling them to 
        'click on the picture that corresponds with the size of their bear
        lblSmall.Text = "Small"
        lblMedium.Text = "Medium"
        lblLarge.Text = "Large"
        lblWhatSize.Text = "Click on the picture that corresponds with the size of your bear."
    End Sub

    ''' <summary>
    ''' The form's ControlBox is False, so this menu item is the only exit offered here; End stops
    ''' the whole program at once.
    ''' </summary>
    Private Sub mnuExit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit2.Click

        'When the user clicks the "Program" menu and then the "Exit" menu item, the program ends
        End
    End Sub
End Class
