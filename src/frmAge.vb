Public Class frmAge
    Private totalNumFriends As Integer                   'Set the data type of totalNumFriends to integer

    Private friendsAges() As Integer                    'Declare the array and set the data type--its size is set later with ReDim

    Private Sub frmAge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try 
            totalNumFriends = InputBox("Please tell me how many friendsAges you will enter", "Number of Friends friendsAges", "")    'Get the number of ages you will input

            ReDim friendsAges(totalNumFriends - 1)          'set the bounds of the array

            Dim j As Integer

            For j = 0 To totalNumFriends - 1
                friendsAges(j) = CInt(InputBox("Enter age for friend # " & j + 1, "Input Your Friend's friendsAges...", ""))       'get the input for every element of the array
            Next j

            lblNumFriends.Text = totalNumFriends    'display the total number of ages
        Catch 
            ' Cancel returns an empty string, which fails the Integer conversion. Non-numeric text
            ' ends here too.
            MsgBox("You cannot cancel when I am trying to compute stuff for you!!!", vbCritical, "User Glitch")              'catch the error of CANCELLING the operation
            Close() 'terminate the program
        End Try
    End Sub

    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        Dim j As Integer 'counter
        Dim AgeSum As Integer 'set the sum variable to integer

        ' A second click would add every age to the list again.
        btnGo.Enabled = False 'disable the button after clicking

        For j = 0 To friendsAges.Length - 1 'do the loop
            AgeSum += friendsAges(j) 'keep a running total
            ' Shows the zero-based subscript, so friend #1 is listed as 0.
            lstAges.Items.Add(j & vbTab & vbTab & friendsAges(j)) 'list each value in the array in the list box
        Next j

        ' The / operator divides as Double, so fractions survive: ages 20 and 21 give 41 / 2 =
        ' 20.5, shown as 20.50.
        Dim average As Single = CSng(AgeSum / totalNumFriends) 'compute the average and set the data type of average to single

        If totalNumFriends > 0 Then lblAverage.Text = FormatNumber(average, 2) 'display the average with two decimal places; with no ages there is none
    End Sub

    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click
        Close() 'close the program
    End Sub
End Class
