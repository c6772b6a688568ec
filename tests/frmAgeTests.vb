''' <summary>
''' Tests frmAge by answering its load-time prompts automatically through ShowAnswering and then
''' checking its controls, so ShowAnswering runs first in every test; the answers list the friend
''' count first, then one age per friend.
''' </summary>
Public Class frmAgeTests
    ' Shows the form so that frmAge_Load runs, and answers each prompt it opens as a user would:
    ' a timer fills the prompt's TextBox with the next answer and clicks OK. Returns the prompts' titles.
    Private Shared Function ShowAnswering(form As frmAge, ParamArray answers() As String) As List(Of String)
        Dim titles As New List(Of String)
        Dim answered As Integer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Takes the first visible form other than frmAge as the current prompt; ticks with
                ' none open do nothing.
                Dim prompt = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) TypeOf f IsNot frmAge AndAlso f.Visible)
                If prompt Is Nothing Then Return
                titles.Add(prompt.Text)
                Dim box = prompt.Controls.OfType(Of TextBox)().FirstOrDefault()
                ' Prompts without a TextBox, such as a message, are only clicked OK and use up no
                ' answer.
                If box IsNot Nothing Then
                    box.Text = answers(answered)
                    answered += 1
                End If
                prompt.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        timer.Start()
        form.Show()
        ' Stops the timer once Show returns so it cannot click later dialogs.
        timer.Dispose()
        Return titles
    End Function

    <Fact>
    Public Sub GoListsEachSubscriptAndAgeAndTheAverage()
        Dim form As New frmAge
        ShowAnswering(form, "3", "20", "21", "24")
        Assert.Equal("3", form.Controls("lblNumFriends").Text)

        Dim go = CType(form.Controls("btnGo"), Button)
        go.PerformClick()
        Assert.Equal({"0" & vbTab & vbTab & "20", "1" & vbTab & vbTab & "21", "2" & vbTab & vbTab & "24"},
                     CType(form.Controls("lstAges"), ListBox).Items.Cast(Of String)())
        ' (20 + 21 + 24) / 3 = 21.666…, shown rounded to two places.
        Assert.Equal("21.67", form.Controls("lblAverage").Text)
        Assert.False(go.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub NonNumericAgeShowsUserGlitchAndDisposesTheForm()
        Dim form As New frmAge
        ' Two friends, but the first age is not a number.
        Dim titles = ShowAnswering(form, "2", "twenty")
        Assert.Equal("User Glitch", titles.Last())
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub QuitClosesTheForm()
        Dim form As New frmAge
        ShowAnswering(form, "1", "30")
        CType(form.Controls("btnEnd"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
