''' <summary>One test a job of JOBS.md, then the rules and error paths those jobs rest on.</summary>
Public Class JobTests
    ''' <summary>
    ''' The About page must contain this text, both when Info first opens and after returning to it
    ''' with cmdAbout.
    ''' </summary>
    Private Const ABOUT As String = "'fun encrypting'"

    <Fact>
    Sub Start_OpensInEncryptModeWithAFiveDigitKey()
        ' Fresh reuses the single default frmMain, switches it back to encrypt mode if needed and
        ' clicks Clear twice, so no earlier test's run, input or mode carries over.
        Dim f As frmMain = Fresh()
        Assert.EndsWith(" - ENCRYPT MODE", f.Text)
        Dim k As cKey = f.CKey1
        ' The key is five one-digit labels; joined they must form exactly five digits.
        Assert.Matches("^[0-9]{5}$", k.lb1.Text & k.lb2.Text & k.lb3.Text & k.lb4.Text & k.lb5.Text)
    End Sub

    <Fact>
    Sub Encrypt_WritesDigitsFillsTheBarAndCountsDown()
        Dim f As frmMain = Fresh()
        f.rtbIN.Text = "Numbers are fun"
        ' "Numbers are fun" is 15 characters, so 480 - 15 leaves 465, and reaching the minimum of
        ' 15 turns the count Lime.
        Assert.Equal("15", f.lblUsed.Text)
        Assert.Equal("465", f.lblRmn.Text)
        Assert.Equal(Color.Lime, f.lblUsed.ForeColor)
        f.cmdDO.PerformClick()
        Assert.True(f.timS.Enabled)
        Assert.False(f.cmdDO.Enabled)
        ' RunTimer pumps messages while timS is enabled, for 30 seconds at most, so the ticks
        ' build the output.
        RunTimer()
        ' The length is 72 for these 15 characters whatever key is set, since only digits of that
        ' exact count match.
        Assert.Matches("^[0-9]{72}$", f.rtbOUT.Text)
        ' At the end of a run the progress bar stands at its full width of 374.
        Assert.Equal(374, f.rsBar.Width)
        Assert.Equal("Zero", f.lblPrg.Text)
        Assert.True(f.cmdSwitch.Enabled)
    End Sub

    <Fact>
    Sub Encrypt_RefusesFewerThan15CharactersAndCharactersWithoutACode()
        Dim f As frmMain = Fresh()
        ' This is 14 characters, one short of the minimum, so the count shows Red.
        f.rtbIN.Text = "fourteen chars"
        Assert.Equal(Color.Red, f.lblUsed.ForeColor)
        ' Message watches Application.Idle for frmMes, reads its text and closes it, so the click
        ' returns and the shown text can be compared.
        Assert.Equal("You need to enter at least 15 characters", Message(AddressOf f.cmdDO.PerformClick))
        ' This text is 20 characters, enough to pass the length check, so the refusal comes from
        ' characters that have no code.
        f.rtbIN.Text = "привет мир, как дела"
        Assert.Equal("Some characters can not be encrypted", Message(AddressOf f.cmdDO.PerformClick))
        ' A refused run starts no timer and writes no output.
        Assert.False(f.timS.Enabled)
        Assert.Equal("", f.rtbOUT.Text)
    End Sub

    <Fact>
    Sub Decrypt_GivesBackTheTextInLowerCase()
        Dim f As frmMain = Fresh()
        Encrypt("Meet me at Noon," & vbCrLf & "12:30!")
        ' The digits go through the clipboard: copied in encrypt mode, then pasted into the
        ' read-only input after the switch, with the same key still set.
        f.cmdCopy.PerformClick()
        f.cmdSwitch.PerformClick()
        f.cmdPaste.PerformClick()
        f.cmdDec.PerformClick()
        RunTimer()
        ' Decryption gives the text back in lower case, and the CrLf line break returns as a
        ' single carriage return.
        Assert.Equal("meet me at noon," & vbCr & "12:30!", f.rtbOUT.Text)
        Assert.True(f.rtbIN.ReadOnly)
    End Sub

    <Fact>
    Sub Decrypt_RefusesShortInputOtherCharactersAndAWrongKey()
        Dim f As frmMain = Fresh()
        Dim digits As String = Encrypt("a message to keep")
        f.cmdSwitch.PerformClick()
        Clipboard.SetText("12345678901234")
        ' rtbIN is read-only in decrypt mode, so CtrlV calls its OnKeyDown with Control+V directly
        ' and the form's own handling pastes the clipboard.
        CtrlV()
        Assert.Equal("You need to paste your numbers first", Message(AddressOf f.cmdDec.PerformClick))
        ' The first 34 digits of a real output get the same refusal as 14 digits, so 34 still
        ' counts as too short.
        Clipboard.SetText(digits.Substring(0, 34))
        CtrlV()
        Assert.Equal("You need to paste your numbers first", Message(AddressOf f.cmdDec.PerformClick))
        Clipboard.SetText(digits & "x")
        CtrlV()
        Assert.Equal("Insert only numbers to decrypt", Message(AddressOf f.cmdDec.PerformClick))
        Clipboard.SetText(digits)
        CtrlV()
        ' Changing the key's fifth digit must make the same digits fail to decrypt.
        Press(f.CKey1.up5)
        Assert.Equal("Incorrect numbers or encryption key", Message(AddressOf f.cmdDec.PerformClick))
        Assert.False(f.timS.Enabled)
        Assert.Equal("", f.rtbOUT.Text)
    End Sub

    <Fact>
    Sub SwitchMode_TurnsTheWindowBothWays()
        Dim f As frmMain = Fresh()
        Dim k As cKey = f.CKey1
        f.cmdSwitch.PerformClick()
        Assert.Equal("NumberMe - DECRYPT MODE", f.Text)
        Assert.True(f.cmdDec.Visible)
        Assert.False(f.cmdDO.Visible)
        Assert.True(f.rtbIN.ReadOnly)
        ' Clear keeps the input read-only in decrypt mode.
        f.cmdClr.PerformClick()
        Assert.True(f.rtbIN.ReadOnly)
        ' In decrypt mode the key arrows are enabled and Yellow and the new-key link is disabled;
        ' switching back reverses all three.
        Assert.True(k.down3.Enabled)
        Assert.Equal(Color.Yellow, k.up1.BackColor)
        Assert.False(k.llNew.Enabled)
        f.cmdSwitch.PerformClick()
        Assert.Equal("NumberMe - ENCRYPT MODE", f.Text)
        Assert.True(f.cmdDO.Visible)
        Assert.False(f.rtbIN.ReadOnly)
        Assert.False(k.down3.Enabled)
        Assert.Equal(Color.Gray, k.up1.BackColor)
        Assert.True(k.llNew.Enabled)
    End Sub

    <Fact>
    Sub KeyEditor_StepsDigitsWithinZeroToNineOnlyInDecryptMode()
        Dim f As frmMain = Fresh()
        Dim k As cKey = f.CKey1
        f.cmdSwitch.PerformClick()
        k.lb1.Text = "8"
        ' Mouse raises the key's ShapeContainer1 OnMouseDown at the dot's centre, and the
        ' container hands it to the enabled shape under that point.
        Mouse(k.up1, "OnMouseDown")
        Assert.Equal(Color.White, k.up1.BackColor)
        Mouse(k.up1, "OnMouseUp")
        Assert.Equal(Color.Yellow, k.up1.BackColor)
        Press(k.up1)
        Assert.Equal("9", k.lb1.Text)
        k.lb2.Text = "1"
        ' From 1 two presses go to 0 and stop there, so a digit never steps below 0.
        Press(k.down2)
        Press(k.down2)
        Assert.Equal("0", k.lb2.Text)
        f.cmdSwitch.PerformClick()
        k.lb3.Text = "5"
        ' Back in encrypt mode the arrows are disabled and the container skips disabled shapes, so
        ' these presses leave lb3 at 5.
        Press(k.up3)
        Press(k.down3)
        Assert.Equal("5", k.lb3.Text)
        k.lb1.Text = "0"
        ' A key that starts with 0 still encrypts to digits only.
        Assert.Matches("^[0-9]+$", Encrypt("a key led by zero"))
        ' A click on the new-key link must give a first digit from 1 to 8 inclusive.
        Raise(k.llNew, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(k.llNew.Links(0)))
        Assert.InRange(CInt(k.lb1.Text), 1, 8)
    End Sub

    <Fact>
    Sub Speed_SetsTheTimerAndGreysTheChosenButton()
        Dim f As frmMain = Fresh()
        Dim buttons As Button() = {f.cmdS1, f.cmdS2, f.cmdS3, f.cmdS4}
        Dim intervals As Integer() = {100, 50, 20, 1}
        ' For example, the third pass clicks cmdS3, expects a 20 ms interval and finds only cmdS3
        ' disabled.
        For i As Integer = 0 To 3
            buttons(i).PerformClick()
            Assert.Equal(intervals(i), f.timS.Interval)
            Assert.Equal(Color.Gray, buttons(i).ForeColor)
            For j As Integer = 0 To 3
                Assert.Equal(i <> j, buttons(j).Enabled)
            Next
        Next
    End Sub

    <Fact>
    Sub CopyAndPaste_UseTheClipboardAndCutAt480InEncryptMode()
        Dim f As frmMain = Fresh()
        Clipboard.SetText("kept")
        ' With no output, Copy leaves the clipboard as it was.
        f.cmdCopy.PerformClick()
        Assert.Equal("kept", Clipboard.GetText())
        Dim digits As String = Encrypt("copy these numbers")
        f.cmdCopy.PerformClick()
        Assert.Equal(digits, Clipboard.GetText())
        Clipboard.SetText(New String("a"c, 500))
        ' In encrypt mode a paste is cut to the 480-character limit; in decrypt mode all 500
        ' digits stay.
        f.cmdPaste.PerformClick()
        Assert.Equal(480, f.rtbIN.TextLength)
        f.cmdSwitch.PerformClick()
        Clipboard.SetText(New String("1"c, 500))
        f.cmdPaste.PerformClick()
        Assert.Equal(500, f.rtbIN.TextLength)
    End Sub

    <Fact>
    Sub StopClear_KeepsTheInputOnlyOnAFirstClickDuringARun()
        Dim f As frmMain = Fresh()
        f.rtbIN.Text = "stop this run please"
        f.cmdDO.PerformClick()
        ' Waiting only until the first digits appear makes the next Clear land during the run.
        WaitWhile(Function() f.rtbOUT.TextLength = 0)
        ' A first Clear during a run stops it, empties the output and the bar, keeps the input and
        ' lets Encrypt be clicked again.
        f.cmdClr.PerformClick()
        Assert.False(f.timS.Enabled)
        Assert.Equal("", f.rtbOUT.Text)
        Assert.Equal("stop this run please", f.rtbIN.Text)
        Assert.Equal(0, f.rsBar.Width)
        Assert.True(f.cmdDO.Enabled)
        f.cmdClr.PerformClick()
        Assert.Equal("", f.rtbIN.Text)
        Assert.Equal("480", f.lblRmn.Text)
        Encrypt("a finished run is cleared")
        ' After a finished run a single Clear also empties the input.
        f.cmdClr.PerformClick()
        Assert.Equal("", f.rtbIN.Text)
        Assert.Equal("0", f.lblUsed.Text)
    End Sub

    <Fact>
    Sub Info_ShowsEachPageAndStartsTheDownload()
        Dim f As frmMain = Fresh()
        f.cmdInfo.PerformClick()
        Dim i As frmInfo = Global.NumberMe.My.MyProject.Forms.frmInfo
        Assert.True(i.Visible)
        Assert.Contains(ABOUT, i.rtbText.Text)
        i.cmdHints.PerformClick()
        Assert.Contains("Double encryption", i.rtbText.Text)
        Assert.False(i.cmdDown.Visible)
        i.cmdNMU.PerformClick()
        Assert.Contains("Ultimate", i.rtbText.Text)
        Assert.True(i.cmdDown.Visible)
        i.cmdNMP.PerformClick()
        Assert.Contains("Pro", i.rtbText.Text)
        ' The download click only turns the button into a disabled "Loading..." button; no
        ' download is awaited.
        i.cmdDown.PerformClick()
        Assert.Equal("Loading...", i.cmdDown.Text)
        Assert.False(i.cmdDown.Enabled)
        i.cmdAbout.PerformClick()
        Assert.Contains(ABOUT, i.rtbText.Text)
        Assert.False(i.cmdDown.Visible)
        ' frmInfo is a shared default instance, so it is closed before the next test.
        i.Close()
    End Sub

    <Fact>
    Sub Close_EndsTheMainWindow()
        Dim f As frmMain = Fresh()
        ' Later tests still get a form, because My.Forms creates a new default instance once the
        ' old one is disposed.
        f.cmdClose.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
