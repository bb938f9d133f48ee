''' <summary>
''' Serves as a start menu: picking a team in the combo box opens one of five other forms and hides
''' this one, while the menu item ends the application.
''' </summary>
Public Class Form1


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cboChooseTeam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChooseTeam.Click

    End Sub

    Private Sub MenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuToolStripMenuItem.Click
        ' Application.Exit closes all open forms, hidden ones included.
        Application.Exit()
    End Sub

    Private Sub cboChooseTeam_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChooseTeam.SelectedIndexChanged
        ' Indexes 0 to 4 each open one form; any other index, including -1 when the selection is
        ' cleared, opens nothing but still hides this form.
        If cboChooseTeam.SelectedIndex = 0 Then
            Form2.Show()
        End If
        If cboChooseTeam.SelectedIndex = 1 Then
            Form3.Show()
        End If
        If cboChooseTeam.SelectedIndex = 2 Then
            Form4.Show()
        End If
        If cboChooseTeam.SelectedIndex = 3 Then
            Form5.Show()
        End If
        If cboChooseTeam.SelectedIndex = 4 Then
            Form6.Show()
        End If
        Me.Hide()
    End Sub
End Class
