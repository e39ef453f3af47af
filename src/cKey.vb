''' <summary>
''' Five digit displays, lb1 through lb5, each have an up and a down button. Pressing a button
''' changes its digit by one, kept within 0 to 9, and turns the button white until release turns it
''' yellow again. The digits exist only as label text, so each handler converts that text to a
''' number, adjusts it and writes it back. The link runs getKey and then returns keyboard focus to
''' rtbIN on frmMain.
''' </summary>
Public Class cKey
    Private Sub up1_Click(sender As Object, e As EventArgs) Handles up1.Click

    End Sub

    'Digit 1
    Private Sub up1_MouseDown(sender As Object, e As MouseEventArgs) Handles up1.MouseDown
        ' The label text must be numeric, because adding 1 converts the string to a number. For
        ' example, "9" becomes 10, which the next line sets back to 9, so the digit stops at its
        ' top value rather than wrapping.
        lb1.Text = lb1.Text + 1
        If lb1.Text = 10 Then lb1.Text = 9
        ' White marks the button as held, and the matching MouseUp handler restores yellow.
        up1.BackColor = Color.White
    End Sub

    Private Sub up1_MouseUp(sender As Object, e As MouseEventArgs) Handles up1.MouseUp
        up1.BackColor = Color.Yellow
    End Sub

    Private Sub down1_MouseDown(sender As Object, e As MouseEventArgs) Handles down1.MouseDown
        ' Subtraction converts the text the same way. "0" gives -1, which is reset to 0, so the
        ' digit never goes below zero.
        lb1.Text = lb1.Text - 1
        If lb1.Text = -1 Then lb1.Text = 0
        down1.BackColor = Color.White
    End Sub

    Private Sub down1_MouseUp(sender As Object, e As MouseEventArgs) Handles down1.MouseUp
        down1.BackColor = Color.Yellow
    End Sub

    'Digit 2
    Private Sub up2_MouseDown(sender As Object, e As MouseEventArgs) Handles up2.MouseDown
        ' Same step and limit as digit 1, applied to lb2.
        lb2.Text = lb2.Text + 1
        If lb2.Text = 10 Then lb2.Text = 9
        up2.BackColor = Color.White
    End Sub

    Private Sub up2_MouseUp(sender As Object, e As MouseEventArgs) Handles up2.MouseUp
        up2.BackColor = Color.Yellow
    End Sub

    Private Sub down2_MouseDown(sender As Object, e As MouseEventArgs) Handles down2.MouseDown
        lb2.Text = lb2.Text - 1
        If lb2.Text = -1 Then lb2.Text = 0
        down2.BackColor = Color.White
    End Sub

    Private Sub down2_MouseUp(sender As Object, e As MouseEventArgs) Handles down2.MouseUp
        down2.BackColor = Color.Yellow
    End Sub


    'Digit 3
    Private Sub up3_MouseDown(sender As Object, e As MouseEventArgs) Handles up3.MouseDown
        ' Same step and limit as digit 1, applied to lb3.
        lb3.Text = lb3.Text + 1
        If lb3.Text = 10 Then lb3.Text = 9
        up3.BackColor = Color.White
    End Sub

    Private Sub up3_MouseUp(sender As Object, e As MouseEventArgs) Handles up3.MouseUp
        up3.BackColor = Color.Yellow
    End Sub

    Private Sub down3_MouseDown(sender As Object, e As MouseEventArgs) Handles down3.MouseDown
        lb3.Text = lb3.Text - 1
        If lb3.Text = -1 Then lb3.Text = 0
        down3.BackColor = Color.White
    End Sub

    Private Sub down3_MouseUp(sender As Object, e As MouseEventArgs) Handles down3.MouseUp
        down3.BackColor = Color.Yellow
    End Sub


    'Digit 4
    Private Sub up4_MouseDown(sender As Object, e As MouseEventArgs) Handles up4.MouseDown
        ' Same step and limit as digit 1, applied to lb4.
        lb4.Text = lb4.Text + 1
        If lb4.Text = 10 Then lb4.Text = 9
        up4.BackColor = Color.White
    End Sub

    Private Sub up4_MouseUp(sender As Object, e As MouseEventArgs) Handles up4.MouseUp
        up4.BackColor = Color.Yellow
    End Sub

    Private Sub down4_MouseDown(sender As Object, e As MouseEventArgs) Handles down4.MouseDown
        lb4.Text = lb4.Text - 1
        If lb4.Text = -1 Then lb4.Text = 0
        down4.BackColor = Color.White
    End Sub

    Private Sub down4_MouseUp(sender As Object, e As MouseEventArgs) Handles down4.MouseUp
        down4.BackColor = Color.Yellow
    End Sub


    'Digit 5
    Private Sub up5_MouseDown(sender As Object, e As MouseEventArgs) Handles up5.MouseDown
        ' Same step and limit as digit 1, applied to lb5.
        lb5.Text = lb5.Text + 1
        If lb5.Text = 10 Then lb5.Text = 9
        up5.BackColor = Color.White
    End Sub

    Private Sub up5_MouseUp(sender As Object, e As MouseEventArgs) Handles up5.MouseUp
        up5.BackColor = Color.Yellow
    End Sub

    Private Sub down5_MouseDown(sender As Object, e As MouseEventArgs) Handles down5.MouseDown
        lb5.Text = lb5.Text - 1
        If lb5.Text = -1 Then lb5.Text = 0
        down5.BackColor = Color.White
    End Sub

    Private Sub down5_MouseUp(sender As Object, e As MouseEventArgs) Handles down5.MouseUp
        down5.BackColor = Color.Yellow
    End Sub

    Private Sub llNew_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llNew.LinkClicked
        getKey()
        ' Clicking the link moves focus to the link, so focus is set back to the default instance
        ' of frmMain so that typing goes on in rtbIN.
        frmMain.rtbIN.Focus()
    End Sub
End Class
