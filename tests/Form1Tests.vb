''' <summary>
''' Drives kosoor.Form1 through its buttons as a user would, then checks the labels n1, n2 and n3
''' and the boxes Txtadd, Txtbast and Txtmaqam. Started shows the form, Draw clicks New fraction and
''' checks each number's range, and Choose opens Settings, clicks an option and closes Settings
''' again. The tests cover the start state, the order of numerator and denominator for each fraction
''' kind, when the whole number shows, the New fraction button when the boxes leave no valid
''' fraction, and both panels. Draws are random, so tests repeat them and require every expected
''' outcome at least once.
''' </summary>
Public Class Form1Tests
    ' Form1 as the program shows it, so that Form1_Load runs.
    Private Function Started() As kosoor.Form1
        Dim f As New kosoor.Form1
        f.Show()
        Return f
    End Function

    ' Clicks New fraction and reads n1, n2 and n3: each from 1 to one less than its box.
    Private Function Draw(ByVal f As kosoor.Form1) As Integer()
        f.Button2.PerformClick()
        Dim n() As Integer = {CInt(f.n1.Text), CInt(f.n2.Text), CInt(f.n3.Text)}
        ' The box is an exclusive upper bound: with the default "10", n1 can be 1 to 9.
        Assert.InRange(n(0), 1, CInt(f.Txtadd.Text) - 1)
        Assert.InRange(n(1), 1, CInt(f.Txtbast.Text) - 1)
        Assert.InRange(n(2), 1, CInt(f.Txtmaqam.Text) - 1)
        Return n
    End Function

    ' Chooses a setting as a user does: Settings, the option, Settings again.
    Private Sub Choose(ByVal f As kosoor.Form1, ByVal pick As System.Windows.Forms.RadioButton)
        f.Btnadmin.PerformClick()
        pick.PerformClick()
        f.Btnadmin.PerformClick()
        Assert.True(pick.Checked)
    End Sub

    <Fact>
    Public Sub StartShowsTheFractionWithPanelsHiddenAndDefaultBoxes()
        Using f = Started()
            Assert.False(f.Groupadmin.Visible)
            Assert.False(f.GroupBox6.Visible)
            Assert.Equal("10", f.Txtbast.Text)
            Assert.Equal("10", f.Txtmaqam.Text)
            Assert.Equal("10", f.Txtadd.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewFractionDrawsWithTheNumeratorBelowAndTheWholeNumberShown()
        Using f = Started()
            For i = 1 To 50
                Dim n = Draw(f)
                ' With no kind chosen, the numerator n2 stays below the denominator n3.
                Assert.True(n(1) < n(2))
                Assert.True(f.n1.Visible)
            Next
        End Using
    End Sub

    ' On a thread of its own, so that a draw that never ends fails the test instead of hanging it.
    <Fact>
    Public Sub NewFractionKeepsTheFractionWhenTheBoxesCannotGiveOne()
        Dim before As String = Nothing, after As String = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Using f = Started()
                    f.Button2.PerformClick()
                    before = f.n1.Text & " " & f.n2.Text & "/" & f.n3.Text
                    ' Txtadd "1" leaves n1 the empty range 1 to 0, so no fraction can be drawn.
                    f.Txtadd.Text = "1"
                    f.Button2.PerformClick()
                    f.Txtadd.Text = "10"
                    ' Txtmaqam "2" allows only denominator 1, and no numerator can be below it.
                    f.Txtmaqam.Text = "2"
                    f.Button2.PerformClick()
                    f.Txtmaqam.Text = "10"
                    ' Txtbast "2" allows only numerator 1, which Radio2's rule (numerator above
                    ' denominator) cannot satisfy.
                    f.Txtbast.Text = "2"
                    f.Radio2.Checked = True
                    f.Button2.PerformClick()
                    after = f.n1.Text & " " & f.n2.Text & "/" & f.n3.Text
                End Using
            End Sub)
        t.IsBackground = True
        t.Start()
        ' Join returns False if the thread is still running after ten seconds, and IsBackground
        ' keeps such a thread from holding the test process open.
        Assert.True(t.Join(10000))
        Assert.Equal(before, after)
    End Sub

    <Fact>
    Public Sub FractionKindSetsTheOrderOfNumeratorAndDenominator()
        Using f = Started()
            Choose(f, f.Radio2)
            For i = 1 To 30
                Dim n = Draw(f)
                ' Radio2 puts the numerator above the denominator on every draw.
                Assert.True(n(1) > n(2))
            Next
            Choose(f, f.Radio3)
            Dim below = False, above = False
            ' Radio3 allows either order, so many draws are needed to see both.
            For i = 1 To 300
                Dim n = Draw(f)
                below = below Or n(1) < n(2)
                above = above Or n(1) > n(2)
            Next
            Assert.True(below And above)
        End Using
    End Sub

    <Fact>
    Public Sub WholeNumberIsHiddenShownOrEitherAndNeverZero()
        Using f = Started()
            Choose(f, f.addhide)
            For i = 1 To 20
                Draw(f)
                ' With addhide, n1 stays hidden on every draw.
                Assert.False(f.n1.Visible)
            Next
            Choose(f, f.addshow)
            Draw(f)
            Assert.True(f.n1.Visible)
            Choose(f, f.addrnd)
            Dim shown = False, hidden = False
            For i = 1 To 300
                Draw(f)
                shown = shown Or f.n1.Visible
                hidden = hidden Or Not f.n1.Visible
            Next
            Assert.True(shown And hidden)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsShowsItsPanelInFrontThenHidesIt()
        Using f = Started()
            f.Btnadmin.PerformClick()
            Assert.True(f.Groupadmin.Visible)
            ' Child index 0 is the front of the form's z-order, so the panel is not covered.
            Assert.Equal(0, f.Controls.GetChildIndex(f.Groupadmin))
            f.Btnadmin.PerformClick()
            Assert.False(f.Groupadmin.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsPanelAndCloseHidesIt()
        Using f = Started()
            f.Btnan.PerformClick()
            Assert.True(f.GroupBox6.Visible)
            ' Button3 is the close button of the About panel.
            f.Button3.PerformClick()
            Assert.False(f.GroupBox6.Visible)
        End Using
    End Sub
End Class
