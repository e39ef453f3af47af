''' <summary>
''' Shows an info panel whose text and colours change as the user clicks one of four topic buttons,
''' with the download button shown only on the two paid-edition pages. The text box's fore colour
''' also records which page is showing: Lime for About and Hints, Chartreuse and Orange for the two
''' editions. The download handler reads that colour to pick what to fetch. A download click starts
''' navigation in the embedded browser and locks the button until the browser reports the document
''' completed.
''' </summary>
Public Class frmInfo
    Private Sub cmdHints_Click(sender As System.Object, e As System.EventArgs) Handles cmdHints.Click
        ' The Hints page hides cmdDown and uses Lime, a colour the download handler does not test.
        rtbText.Text = "Faster chat en/de-crypting" & vbNewLine & vbNewLine & "Use Copy and Paste buttons when using this program while chatting on internet to save time." & vbNewLine & vbNewLine & "Double encryption" & vbNewLine & vbNewLine & "To have more powerful encryption just encrypt your already encrypted numbers again."
        cmdAbout.ForeColor = Color.Black
        cmdHints.ForeColor = Color.Lime
        cmdDown.Visible = False
        rtbText.ForeColor = Color.Lime
    End Sub

    Private Sub frmInfo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        cmdAbout.ForeColor = Color.Lime
        ' Load sets the same text as cmdAbout_Click, so the form opens on the About page.
        rtbText.Text = vbNewLine & "This program should not be used for serious encrypting of any documents or personal data. This program was created for 'fun encrypting' chat messages, e-mails, etc..."
    End Sub

    Private Sub cmdAbout_Click(sender As System.Object, e As System.EventArgs) Handles cmdAbout.Click
        rtbText.Text = vbNewLine & "This program should not be used for serious encrypting of any documents or personal data. This program was created for 'fun encrypting' chat messages, e-mails, etc..."
        cmdAbout.ForeColor = Color.Lime
        cmdHints.ForeColor = Color.Black
        cmdDown.Visible = False
        rtbText.ForeColor = Color.Lime
    End Sub

    Private Sub cmdNMP_Click(sender As System.Object, e As System.EventArgs) Handles cmdNMP.Click
        rtbText.Text = "Why to download NumberMe Pro?" & vbNewLine & vbNewLine & "-you can encrypt up to 4800 characters" & vbNewLine & "-you can encrypt 10x faster with Turbo Speed" & vbNewLine & vbNewLine & "NumberMe Pro for only 1,99 €"
        cmdAbout.ForeColor = Color.Black
        cmdHints.ForeColor = Color.Black
        cmdDown.Visible = True
        ' Chartreuse is the value cmdDown_Click tests to choose this edition's download, so change
        ' both places together.
        cmdDown.ForeColor = Color.Chartreuse
        rtbText.ForeColor = Color.Chartreuse
    End Sub

    Private Sub cmdNMU_Click(sender As System.Object, e As System.EventArgs) Handles cmdNMU.Click
        rtbText.Text = "Why to download NumberMe Ultimate?" & vbNewLine & vbNewLine & "-you can encrypt up to 9999 characters" & vbNewLine & "-you can encrypt 200x faster with SuperTurbo Speed" & vbNewLine & "-with Universal Encryption Key you can decrypt any message encrypted with NumberMe and NumberMe Pro without knowing its Encryption Key. But your encrypted messages will only be able to decrypt with your special key (you can choose who can decrypt your message)." _
            & vbNewLine & vbNewLine & "NumberMe Ultimate for only 4,99 €"
        cmdAbout.ForeColor = Color.Black
        cmdHints.ForeColor = Color.Black
        cmdDown.Visible = True
        ' Orange is likewise the marker that cmdDown_Click matches for this edition's download.
        cmdDown.ForeColor = Color.Orange
        rtbText.ForeColor = Color.Orange
    End Sub

    Private Sub cmdDown_Click(sender As System.Object, e As System.EventArgs) Handles cmdDown.Click
        ' Only one colour is set at a time, so at most one of these two navigations runs.
        If rtbText.ForeColor = Color.Chartreuse Then
            wb.Navigate("https://downloads.example/down/NumberMePS.exe")
        End If
        If rtbText.ForeColor = Color.Orange Then
            wb.Navigate("https://downloads.example/down/NumberMeUS.exe")
        End If
        ' The button stays disabled until wb_DocumentCompleted fires for the started navigation.
        cmdDown.Text = "Loading..."
        cmdDown.Enabled = False
    End Sub

    Private Sub wb_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted
        ' This undoes the "Loading..." state set in cmdDown_Click.
        cmdDown.Text = "Download"
        cmdDown.Enabled = True
    End Sub

    Private Sub frmInfo_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set in Shown rather than Load because a control cannot take focus before its
        ' form is visible.
        cmdAbout.Focus()
    End Sub
End Class
