''' <summary>
''' Choosing a player stores that name as the first label and the other player's as the second in
''' Module1's shared fields, then shows Form1 and hides this form, so both names are set before
''' Form1 appears.
''' </summary>
Public Class Form2

    Private Sub btnFederer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFederer.Click
        setfirstlabel("Federer")
        setsecondlabel("Nadal")
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub btnNadal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNadal.Click
        setfirstlabel("Nadal")
        setsecondlabel("Federer")
        Form1.Show()
        Me.Hide()
    End Sub
End Class
Module Module1

    ''' <summary>
    ''' Both fields stay Nothing until a Form2 button sets them, and each getter returns its field
    ''' unchanged.
    ''' </summary>
    Private firstlabel As String
    Private secondlabel As String

    Sub setfirstlabel(ByVal str As String)
        firstlabel = str
    End Sub
    Sub setsecondlabel(ByVal str As String)
        secondlabel = str
    End Sub
    Function getfirstlabel() As String
        Return firstlabel
    End Function
    Function getsecondlabel() As String
        Return secondlabel
    End Function

End Module
