''' <summary>
''' Shows a randomly chosen entry from fifty fixed labels in Label1 whenever Button1 is clicked, and
''' ends the program when Button2 is clicked. Each click makes a fresh Random, draws an index from 0
''' to 49, and maps that index to a label through a chain of If tests.
''' </summary>
Public Class Form1
    Dim rand As New Random
    ''' <summary>
    ''' Holds the most recent draw, always 0 to 49 after Button1 has run.
    ''' </summary>
    Dim rann As Integer
    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Millisecond is 0 to 999, so the seed can take at most 1000 values, and clicks that land
        ' on the same millisecond value give the same pick.
        rand = New Random(DateTime.Now.Millisecond)
        ' Next(50) excludes its upper bound, so this yields 0 to 49.
        rann = rand.Next(50)
        Randomize()
        ' Exactly one test below matches, and index n shows the label numbered n+1, zero-padded to
        ' two digits: 0 gives 学生01 and 9 gives 学生10.
        If rann = 0 Then Label1.Text = "学生01"
        If rann = 1 Then Label1.Text = "学生02"
        If rann = 2 Then Label1.Text = "学生03"
        If rann = 3 Then Label1.Text = "学生04"
        If rann = 4 Then Label1.Text = "学生05"
        If rann = 5 Then Label1.Text = "学生06"
        If rann = 6 Then Label1.Text = "学生07"
        If rann = 7 Then Label1.Text = "学生08"
        If rann = 8 Then Label1.Text = "学生09"
        If rann = 9 Then Label1.Text = "学生10"
        If rann = 10 Then Label1.Text = "学生11"
        If rann = 11 Then Label1.Text = "学生12"
        If rann = 12 Then Label1.Text = "学生13"
        If rann = 13 Then Label1.Text = "学生14"
        If rann = 14 Then Label1.Text = "学生15"
        If rann = 15 Then Label1.Text = "学生16"
        If rann = 16 Then Label1.Text = "学生17"
        If rann = 17 Then Label1.Text = "学生18"
        If rann = 18 Then Label1.Text = "学生19"
        If rann = 19 Then Label1.Text = "学生20"
        If rann = 20 Then Label1.Text = "学生21"
        If rann = 21 Then Label1.Text = "学生22"
        If rann = 22 Then Label1.Text = "学生23"
        If rann = 23 Then Label1.Text = "学生24"
        If rann = 24 Then Label1.Text = "学生25"
        If rann = 25 Then Label1.Text = "学生26"
        If rann = 26 Then Label1.Text = "学生27"
        If rann = 27 Then Label1.Text = "学生28"
        If rann = 28 Then Label1.Text = "学生29"
        If rann = 29 Then Label1.Text = "学生30"
        If rann = 30 Then Label1.Text = "学生31"
        If rann = 31 Then Label1.Text = "学生32"
        If rann = 32 Then Label1.Text = "学生33"
        If rann = 33 Then Label1.Text = "学生34"
        If rann = 34 Then Label1.Text = "学生35"
        If rann = 35 Then Label1.Text = "学生36"
        If rann = 36 Then Label1.Text = "学生37"
        If rann = 37 Then Label1.Text = "学生38"
        If rann = 38 Then Label1.Text = "学生39"
        If rann = 39 Then Label1.Text = "学生40"
        If rann = 40 Then Label1.Text = "学生41"
        If rann = 41 Then Label1.Text = "学生42"
        If rann = 42 Then Label1.Text = "学生43"
        If rann = 43 Then Label1.Text = "学生44"
        If rann = 44 Then Label1.Text = "学生45"
        If rann = 45 Then Label1.Text = "学生46"
        If rann = 46 Then Label1.Text = "学生47"
        If rann = 47 Then Label1.Text = "学生48"
        If rann = 48 Then Label1.Text = "学生49"
        ' The largest possible draw, 49, maps to the last label, 学生50.
        If rann = 49 Then Label1.Text = "学生50"
    End Sub
End Class
