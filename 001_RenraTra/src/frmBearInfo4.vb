Option Strict On
Option Explicit On

Public Class frmBearInfo4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub mnuExit4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit4.Click
        'end program
        End
    End Sub

    ''' <summary>
    ''' Expects SetColor, SetSize and SetAge to have run first: an unset member is Nothing and
    ''' ToLower would throw. Lowercasing makes the checks below ignore case.
    ''' </summary>
    Private Sub frmBearInfo4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'declare variables
        Dim strColor As String
        Dim strSize As String
        Dim strAge As String

        'get color, size, and age
        strColor = GetColor.ToLower
        strSize = GetSize.ToLower
        strAge = GetAge.ToLower

        'set image based on color
        If strColor = "black" Then
            ' FromFile resolves these names against the working directory; a missing file throws
            ' and stops the load.
            picBearColorInfo.Image = Image.FromFile("black bear.jpg")
        ElseIf strColor = "brown" Then
            picBearColorInfo.Image = Image.FromFile("brown bear.jpg")

        Else
            ' Any other color falls back to the white picture, while the sentence still shows the
            ' lowercased value.
            picBearColorInfo.Image = Image.FromFile("white bear.jpg")

        End If

        'set image based on size
        If strSize = "small" Then
            picBearSizeInfo.Image = Image.FromFile("smallbear.jpg")
        ElseIf strSize = "medium" Then
            picBearSizeInfo.Image = Image.FromFile("medium bear.jpg")
        Else
            picBearSizeInfo.Image = Image.FromFile("large bear.jpg")
        End If

        'set image based on age
        If strAge = "new" Then
            picBearAgeInfo.Image = Image.FromFile("NewBear.jpg")
        ElseIf strAge = "middle aged" Then
            picBearAgeInfo.Image = Image.FromFile("MiddleAgedBear2.jpg")
        Else
            picBearAgeInfo.Image = Image.FromFile("OldBear.jpg")
        End If

        'display message in label based on information given by the user
        lblYourBearInfo.Text = "The color of your bear is " & strColor & " and your bear is a " & _
        strSize & " sized bear.  It is " & strAge & "."
    End Sub

    Private Sub btnRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestart.Click
        'show the first form again and close the current form
        frmBearInfo.Show()
        ' Module1 still holds the previous bear until new values are set.
        Close()

    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        'end program
        End
    End Sub
End Class
