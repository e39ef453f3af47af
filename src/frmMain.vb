''' <summary>
''' Main window of a text-to-numbers tool that works in two modes, encrypt and decrypt, kept only in
''' the window title and compared by exact string in every handler. cmdDO and cmdDec check the
''' input, store it in shared fields such as enctext and outcode, and hand off to doProc or decProc.
''' The timS timer then copies outcode or dectext into rtbOUT one character per tick, moving a
''' progress bar and countdown as it goes. Reset, the paste handlers and TextChanged clear that
''' shared state whenever new input makes the old output stale.
''' </summary>
Public Class frmMain
    Private Sub cmdDO_Click(sender As System.Object, e As System.EventArgs) Handles cmdDO.Click
        ' Zoom goes back to 1.0 first because Pismo sets nothing when the count is 481 or more.
        ' Pismo also runs before the length check, so zoom is already set when a short input is
        ' refused.
        rtbOUT.ZoomFactor = 1.0F
        Pismo()
        ' This is the same limit that turns lblUsed lime above 14 characters in rtbIN_TextChanged.
        If rtbIN.TextLength < 15 Then
            frmMes.lblMes.Text = "You need to enter at least 15 characters"
            frmMes.ShowDialog()
            Exit Sub
        End If
        ' Lowercasing writes back into the box, so rtbIN_TextChanged fires and recounts lblUsed
        ' before doProc runs.
        rtbIN.Text = rtbIN.Text.ToLower()
        outcode = ""
        doProc()
    End Sub

    Private Sub Pismo()
        ' The character count is read back from the label text and converted to an integer. For
        ' example, 120 characters fails the first two tests and meets < 140, giving zoom 0.7, so
        ' longer output is drawn smaller.
        Dim used As Integer = lblUsed.Text
        If used < 80 Then
            rtbOUT.ZoomFactor = 0.9F
        ElseIf used < 100 Then
            rtbOUT.ZoomFactor = 0.8F
        ElseIf used < 140 Then
            rtbOUT.ZoomFactor = 0.7F
        ElseIf used < 180 Then
            rtbOUT.ZoomFactor = 0.6F
        ElseIf used < 250 Then
            rtbOUT.ZoomFactor = 0.51F
        ElseIf used < 360 Then
            rtbOUT.ZoomFactor = 0.4F
        ElseIf used < 481 Then
            rtbOUT.ZoomFactor = 0.365F
        End If
    End Sub

    Private Sub timS_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timS.Tick
        'Animation of output
        If Me.Text = "NumberMe - ENCRYPT MODE" Then
            'enc-mode
            lblPrg.Text = outcode.Length - counterik
            ' Remaining equals length minus counterik. On the last character this is 1 and is
            ' shown as "Zero", which Reset later takes as a finished run. With length 10, tick
            ' counterik 9 shows "Zero".
            If lblPrg.Text = "1" Then
                lblPrg.Text = "Zero"
            End If
            rtbOUT.Text = rtbOUT.Text & outcode(counterik)
            rtbOUT.SelectionLength = 0
            rtbOUT.SelectionStart = rtbOUT.TextLength
            rtbOUT.ScrollToCaret()
            ' The timer stops on the final index, so outcode(counterik) is never read past its
            ' end.
            If counterik = outcode.Length - 1 Then
                cmdCopy.Enabled = True
                cmdPaste.Enabled = True
                cmdSwitch.Enabled = True
                timS.Enabled = False
                ' After encryption the input stays editable. After decryption it stays read-only.
                rtbIN.ReadOnly = False
            End If
            counterik += 1
            ' The bar grows to a full 374 pixels. With 187 characters, each tick adds 2 pixels,
            ' and the fractional product is rounded to the integer Width.
            rsBar.Width = counterik * (374 / outcode.Length)
        ElseIf Me.Text = "NumberMe - DECRYPT MODE" Then
            lblPrg.Text = dectext.Length - counterik
            If lblPrg.Text = "1" Then
                lblPrg.Text = "Zero"
            End If
            rtbOUT.Text = rtbOUT.Text & dectext(counterik)
            If counterik = dectext.Length - 1 Then
                cmdCopy.Enabled = True
                cmdPaste.Enabled = True
                cmdSwitch.Enabled = True
                timS.Enabled = False
                rtbIN.ReadOnly = True
            End If
            counterik += 1
            rsBar.Width = counterik * (374 / dectext.Length)
        End If
    End Sub

    Private Sub cmdDec_Click(sender As System.Object, e As System.EventArgs) Handles cmdDec.Click
        ' decProc reads key digits up to 35 places from the end, so shorter numbers are refused.
        If rtbIN.Text.Trim().Length < 35 Then
            frmMes.lblMes.Text = "You need to paste your numbers first"
            frmMes.ShowDialog()
            Exit Sub
        End If
        enctext = rtbIN.Text.Trim()
        ' IsItNumeric only ever clears IsN, so it must be set True before each check.
        IsN = True
        IsItNumeric()
        If IsN = False Then
            frmMes.lblMes.Text = "Insert only numbers to decrypt"
            frmMes.ShowDialog()
            Exit Sub
        End If
        enctext2 = ""
        dectext = ""
        decProc()
    End Sub

    Private Sub IsItNumeric()
        For i As Integer = 1 To enctext.Length
            ' Each character is tested on its own, so a letter anywhere clears IsN. The loop keeps
            ' running after a failure.
            If IsNumeric(enctext(i - 1).ToString) = False Then
                IsN = False
            End If
        Next
    End Sub
    Private Sub rtbIN_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles rtbIN.KeyDown
        ' In decrypt mode rtbIN is read-only, so Ctrl+V is handled here by replacing the whole
        ' text with the clipboard.
        If (e.Control And e.KeyCode = Keys.V) And Me.Text = "NumberMe - DECRYPT MODE" Then
            rtbIN.Text = Clipboard.GetText
            lblTool.Visible = False
            ' A disabled cmdDec is taken to mean the shown output belongs to earlier input, so
            ' output and bar are cleared.
            If cmdDec.Enabled = False Then
                rtbOUT.Text = ""
                rsBar.Width = 0
                cmdDec.Enabled = True
            End If
        End If
    End Sub
    Private Sub rtbIN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbIN.TextChanged
        If lblTool.Visible = True And Me.Text = "NumberMe - ENCRYPT MODE" Then
            lblTool.Visible = False
            lblUsed.Visible = True
            lblDefUsed.Visible = True
            lblRmn.Visible = True
            lblRmnDef.Visible = True
        End If
        If Me.Text = "NumberMe - ENCRYPT MODE" Then
            lblUsed.Text = rtbIN.TextLength
            ' 480 matches the MaxLength set for encrypt mode in cmdSwitch_Click.
            lblRmn.Text = 480 - rtbIN.TextLength
            If rtbIN.TextLength > 14 Then
                lblUsed.ForeColor = Color.Lime
            Else
                lblUsed.ForeColor = Color.Red
            End If
            'you wrote something new, so reset
            If cmdDO.Enabled = False Then
                rtbOUT.Text = ""
                cmdDO.Enabled = True
                rsBar.Width = 0
                outcode = ""
                enctext = ""
                enctext2 = ""
                dectext = ""
            End If
        End If

    End Sub


    Private Sub cmdClr_Click(sender As System.Object, e As System.EventArgs) Handles cmdClr.Click
        Reset()

    End Sub

    Private Sub Reset()
        ' Input is cleared only when there is no output or the last run finished. A first Clear
        ' mid-animation keeps the input, and because this method ends by setting lblPrg to "Zero",
        ' a second Clear empties it.
        If rtbOUT.Text = "" Then
            rtbIN.Text = ""
        End If
        If lblPrg.Text = "Zero" Then
            rtbIN.Text = ""
        End If
        rtbOUT.Text = ""
        outcode = ""
        enctext = ""
        enctext2 = ""
        dectext = ""
        If rtbIN.Text = "" Then
            lblUsed.Text = "0"
            lblRmn.Text = "480"
        End If
        rsBar.Width = 0
        lblPrg.Text = "Zero"
        ' Stopping the timer here halts any running animation before the buttons it disabled are
        ' re-enabled.
        timS.Enabled = False
        cmdDec.Enabled = True
        cmdDO.Enabled = True
        cmdCopy.Enabled = True
        cmdPaste.Enabled = True
        cmdSwitch.Enabled = True
        rtbOUT.ZoomFactor = 1.0F
        ' Decrypt mode takes input only by paste, so the box is read-only there.
        rtbIN.ReadOnly = (Me.Text = "NumberMe - DECRYPT MODE")
        Me.rtbIN.Focus()
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        getKey()
        Me.rtbIN.Focus()
    End Sub

    Private Sub cmdS1_Click(sender As System.Object, e As System.EventArgs) Handles cmdS1.Click
        cmdS1.ForeColor = Color.Gray
        cmdS2.ForeColor = Color.Black
        cmdS3.ForeColor = Color.Black
        cmdS4.ForeColor = Color.Black
        cmdS1.Enabled = False
        cmdS2.Enabled = True
        cmdS3.Enabled = True
        cmdS4.Enabled = True
        ' Interval is milliseconds per shown character. At 100 ms, 200 characters take about 20
        ' seconds. The disabled, gray button marks the current speed.
        timS.Interval = 100

    End Sub

    Private Sub cmdS2_Click(sender As System.Object, e As System.EventArgs) Handles cmdS2.Click
        cmdS1.ForeColor = Color.Black
        cmdS2.ForeColor = Color.Gray
        cmdS3.ForeColor = Color.Black
        cmdS4.ForeColor = Color.Black
        cmdS1.Enabled = True
        cmdS2.Enabled = False
        cmdS3.Enabled = True
        cmdS4.Enabled = True
        timS.Interval = 50
    End Sub

    Private Sub cmdS3_Click(sender As System.Object, e As System.EventArgs) Handles cmdS3.Click
        cmdS1.ForeColor = Color.Black
        cmdS2.ForeColor = Color.Black
        cmdS3.ForeColor = Color.Gray
        cmdS4.ForeColor = Color.Black
        cmdS1.Enabled = True
        cmdS2.Enabled = True
        cmdS3.Enabled = False
        cmdS4.Enabled = True
        timS.Interval = 20
    End Sub

    Private Sub cmdS4_Click(sender As System.Object, e As System.EventArgs) Handles cmdS4.Click
        cmdS1.ForeColor = Color.Black
        cmdS2.ForeColor = Color.Black
        cmdS3.ForeColor = Color.Black
        cmdS4.ForeColor = Color.Gray
        cmdS1.Enabled = True
        cmdS2.Enabled = True
        cmdS3.Enabled = True
        cmdS4.Enabled = False
        ' One millisecond is the fastest of the four speeds.
        timS.Interval = 1
    End Sub

    Private Sub cmdSwitch_Click(sender As System.Object, e As System.EventArgs) Handles cmdSwitch.Click
        ' Every handler checks these exact title strings, so rewording one means changing each
        ' comparison.
        If Me.Text = "NumberMe - ENCRYPT MODE" Then
            'action when switch to DECRYPT MODE
            Me.Text = "NumberMe - DECRYPT MODE"
            cmdDec.ForeColor = Color.Yellow
            cmdSwitch.ForeColor = Color.Yellow
            rtbIN.ForeColor = Color.Lime
            rtbOUT.ForeColor = Color.Yellow
            cmdDec.Visible = True
            cmdDO.Visible = False
            cmdPaste.Top = 50
            cmdDec.Top = 81
            ' MaxLength 0 removes the 480-character limit, since number strings may be longer than
            ' the text.
            rtbIN.MaxLength = 0
            lblTool.Visible = True
            lblES.Text = "Decryption speed"
            lblTool.Text = "Paste your numbers..."
            lblUsed.Visible = False
            lblDefUsed.Visible = False
            lblRmn.Visible = False
            lblRmnDef.Visible = False
            lblPrgDef.Text = "Remain. Characters:"
            ' Decrypt mode enables the CKey1 up and down buttons and disables llNew. The encrypt
            ' branch below reverses this.
            CKey1.llNew.Enabled = False
            CKey1.up1.BackColor = Color.Yellow
            CKey1.up1.Enabled = True
            CKey1.up2.BackColor = Color.Yellow
            CKey1.up2.Enabled = True
            CKey1.up3.BackColor = Color.Yellow
            CKey1.up3.Enabled = True
            CKey1.up4.BackColor = Color.Yellow
            CKey1.up4.Enabled = True
            CKey1.up5.BackColor = Color.Yellow
            CKey1.up5.Enabled = True
            CKey1.down1.BackColor = Color.Yellow
            CKey1.down1.Enabled = True
            CKey1.down2.BackColor = Color.Yellow
            CKey1.down2.Enabled = True
            CKey1.down3.BackColor = Color.Yellow
            CKey1.down3.Enabled = True
            CKey1.down4.BackColor = Color.Yellow
            CKey1.down4.Enabled = True
            CKey1.down5.BackColor = Color.Yellow
            CKey1.down5.Enabled = True

            ' Reset sets ReadOnly from the title set above, so input in this mode arrives only
            ' through paste.
            Reset()

        Else
            'enc mode
            Me.Text = "NumberMe - ENCRYPT MODE"
            cmdDec.ForeColor = Color.Green
            cmdSwitch.ForeColor = Color.Lime
            rtbIN.ForeColor = Color.Yellow
            rtbOUT.ForeColor = Color.Lime
            cmdDec.Visible = False
            cmdDO.Visible = True
            cmdPaste.Top = 81
            rtbIN.MaxLength = 480
            rtbIN.ReadOnly = False
            lblTool.Visible = False
            lblUsed.Visible = True
            lblDefUsed.Visible = True
            lblRmn.Visible = True
            lblRmnDef.Visible = True
            lblES.Text = "Encryption speed"
            lblTool.Text = "Start typing or paste your text..."
            lblPrgDef.Text = "Remaining Numbers:"
            CKey1.llNew.Enabled = True
            CKey1.up1.BackColor = Color.Gray
            CKey1.up1.Enabled = False
            CKey1.up2.BackColor = Color.Gray
            CKey1.up2.Enabled = False
            CKey1.up3.BackColor = Color.Gray
            CKey1.up3.Enabled = False
            CKey1.up4.BackColor = Color.Gray
            CKey1.up4.Enabled = False
            CKey1.up5.BackColor = Color.Gray
            CKey1.up5.Enabled = False
            CKey1.down1.BackColor = Color.Gray
            CKey1.down1.Enabled = False
            CKey1.down2.BackColor = Color.Gray
            CKey1.down2.Enabled = False
            CKey1.down3.BackColor = Color.Gray
            CKey1.down3.Enabled = False
            CKey1.down4.BackColor = Color.Gray
            CKey1.down4.Enabled = False
            CKey1.down5.BackColor = Color.Gray
            CKey1.down5.Enabled = False
            ' Reset runs after the title change so ReadOnly and the counters follow encrypt mode.
            Reset()
        End If
    End Sub


    Private Sub cmdPaste_Click(sender As System.Object, e As System.EventArgs) Handles cmdPaste.Click
        rtbOUT.Text = ""
        rsBar.Width = 0
        ' cmdDec is enabled even in encrypt mode, where it is hidden.
        cmdDec.Enabled = True
        ' Setting Text in code does not apply MaxLength, so the clipboard text is cut to 480
        ' characters here to match the counter.
        If Clipboard.GetText.Length > 480 And Me.Text = "NumberMe - ENCRYPT MODE" Then
            rtbIN.Text = Clipboard.GetText.Substring(0, 480)
        Else
            rtbIN.Text = Clipboard.GetText
        End If

        lblTool.Visible = False
        If Me.Text = "NumberMe - ENCRYPT MODE" Then
            lblUsed.Visible = True
            lblDefUsed.Visible = True
            lblRmn.Visible = True
            lblRmnDef.Visible = True
        End If

    End Sub


    Private Sub cmdCopy_Click(sender As System.Object, e As System.EventArgs) Handles cmdCopy.Click
        ' Clipboard.SetText throws on an empty string, so copying is skipped when there is no
        ' output.
        If rtbOUT.TextLength > 0 Then
            Clipboard.SetText(rtbOUT.Text)
        End If
    End Sub

    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub


    Private Sub cmdInfo_Click(sender As System.Object, e As System.EventArgs) Handles cmdInfo.Click
        frmInfo.Show()
        frmInfo.Focus()

    End Sub
End Class
