''' <summary>
''' Draws three random whole numbers from the limits typed into Txtbast, Txtmaqam and Txtadd and
''' writes them into n2, n3 and n1, redrawing until the chosen radio rule holds. Button2 starts a
''' draw, Button1 ends the program, Btnadmin toggles Groupadmin through the showadmin flag, and
''' Btnan and Button3 show and hide GroupBox6.
''' </summary>
Public Class Form1
    Dim randomPick As Integer
    ''' <summary>
    ''' True means the next Btnadmin click shows Groupadmin; every click flips it.
    ''' </summary>
    Dim showadmin As Boolean
    ''' <summary>
    ''' Draws until every rule holds, jumping back to start otherwise. Int(Rnd() * N) gives 0 to
    ''' N-1, so a box holding 10 yields 1 to 9 once zeros are rejected. A box not above 1, or a
    ''' kind of fraction that the boxes can't give, leaves the fraction as it was.
    ''' </summary>
    Sub shownumber()
        If Val(Txtbast.Text) <= 1 Or Val(Txtmaqam.Text) <= 1 Or Val(Txtadd.Text) <= 1 Then Exit Sub
        ' Without this guard the loop never ends: with Txtmaqam at 2, n3 can only be 0 or 1, so no
        ' nonzero n2 is below it.
        If (Radio1.Checked = True And Val(Txtmaqam.Text) <= 2) Or (Radio2.Checked = True And Val(Txtbast.Text) <= 2) Then Exit Sub
start:
        Randomize()
        randomPick = Int(Rnd() * 4)
        n2.Text = Int(Rnd() * Val(Txtbast.Text))
        n3.Text = Int(Rnd() * Val(Txtmaqam.Text))
        n1.Text = Int(Rnd() * Val(Txtadd.Text))
        If addshow.Checked = True Then
            n1.Visible = True
        ElseIf addhide.Checked = True Then
            n1.Visible = False
        ElseIf addrnd.Checked = True Then
            Randomize()
            Dim x As Integer = Int(Rnd() * 2)

            If x = 0 Then
                n1.Visible = False
            ElseIf x = 1 Then
                n1.Visible = True
            Else
                n1.Visible = False
            End If
        End If

        If Radio1.Checked = True Then
            ' Radio1 keeps only n2 < n3, Radio2 only n2 > n3, and Radio3 adds no rule.
            If Val(n2.Text) >= Val(n3.Text) Then GoTo start

        ElseIf Radio2.Checked = True Then
            If Val(n2.Text) <= Val(n3.Text) Then GoTo start

        ElseIf Radio3.Checked = True Then

        End If

        ' This check sits after the radio rules so it holds for every choice; a jump back also
        ' redraws n1's visibility.
        If Val(n1.Text) = 0 Or Val(n2.Text) = 0 Or Val(n3.Text) = 0 Then GoTo start
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting at True makes the first Btnadmin click show the group.
        showadmin = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call shownumber()
    End Sub

    Private Sub Btnadmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnadmin.Click
        If showadmin = True Then
            Groupadmin.Visible = True
            ' Raises the group above any controls it overlaps.
            Groupadmin.BringToFront()
            showadmin = False
        Else
            Groupadmin.Visible = False
            showadmin = True
        End If
    End Sub

    Private Sub Btnan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnan.Click
        GroupBox6.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox6.Visible = False
    End Sub
End Class
