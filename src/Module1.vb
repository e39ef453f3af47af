''' <summary>
''' Turns the text of frmMain.rtbIN into a string of decimal digits and back again, using a
''' five-digit key shown in frmMain.CKey1. getKey fills the key labels. doProc calls Getcode once
''' per character, scatters padding zeros through the digits, hides the key digits near the end and
''' rotates the last 17 digits to the front, leaving the result in outcode. decProc reverses those
''' steps on enctext and checks the hidden key against the labels. It then reduces every digit to 1,
''' 4 or 7 and hands each four-digit group to GiveChar, collecting the text in dectext. All routines
''' pass data through the module's public fields rather than parameters, and both doProc and decProc
''' finish by enabling frmMain.timS.
''' </summary>
Module Module1
    ''' <summary>
    ''' Shared working state. gencode and decchar carry one character's result out of Getcode and
    ''' GiveChar. outcode and dectext build up whole results, and enctext and enctext2 hold the
    ''' digit string while decoding. outcode, enctext2 and dectext are only ever appended to in this
    ''' module, so they must be empty before doProc or decProc starts, or old digits and text are
    ''' mixed into the new result.
    ''' </summary>
    Public gencode, outcode, enctext, enctext2, enckey, dectext, decchar As String
    ''' <summary>
    ''' counterik is set to 0 by both doProc and decProc just before timS is enabled. key holds the
    ''' offset key that doProc writes into outcode. currchar is the four-digit base code that
    ''' decProc passes to GiveChar.
    ''' </summary>
    Public counterik, key, currchar As Integer
    ''' <summary>
    ''' The character Getcode encodes; doProc sets it before each call, since Getcode takes no
    ''' parameter.
    ''' </summary>
    Public inputchar As Char
    Public IsN As Boolean
    ''' <summary>
    ''' Picks a random key and shows its digits in the five labels of CKey1. Int(n * Rnd()) + 1
    ''' gives 1..n, so the first digit is 1..8 and the other four are 1..7. The key therefore lies
    ''' between 11111 and 87777, and none of its digits is 0. doProc and decProc both read the key
    ''' back from these labels rather than from a field. Randomize reseeds Rnd from the system timer
    ''' first, so the keys differ from run to run.
    ''' </summary>
    Public Sub getKey()
        Randomize()
        frmMain.CKey1.lb1.Text = (Int(8 * Rnd()) + 1).ToString
        frmMain.CKey1.lb2.Text = (Int(7 * Rnd()) + 1).ToString
        frmMain.CKey1.lb3.Text = (Int(7 * Rnd()) + 1).ToString
        frmMain.CKey1.lb4.Text = (Int(7 * Rnd()) + 1).ToString
        frmMain.CKey1.lb5.Text = (Int(7 * Rnd()) + 1).ToString
    End Sub
    ''' <summary>
    ''' Encrypts rtbIN.Text into outcode in four stages. Each character becomes four digits from
    ''' Getcode. Then Int(length / 2) zeros are inserted at random places, and the five key digits
    ''' are placed at fixed distances from the end. Finally the last 17 digits are moved to the
    ''' front. decProc undoes the stages in reverse order, so any change to offsets or counts here
    ''' must be mirrored there.
    ''' </summary>
    Public Sub doProc()
        For i = 0 To frmMain.rtbIN.Text.Length - 1
            inputchar = frmMain.rtbIN.Text.Chars(i)
            Getcode()
            ' A character without a code would be lost, so the text is refused. A carriage return
            ' is left out: the line feed after it keeps the line break.
            If gencode = "" And Asc(inputchar) <> 13 Then
                ' On a refused character the sub leaves at once. outcode keeps the digits already
                ' appended, and timS is not started, so the caller sees no result but must clear
                ' outcode before trying again.
                frmMes.lblMes.Text = "Some characters can not be encrypted"
                frmMes.ShowDialog()
                Exit Sub
            End If
            ' Each accepted character adds exactly four digits, all between 1 and 9. A carriage
            ' return adds nothing because its gencode is empty. Example: "ab" can give "8225" and
            ' then "9512", so outcode becomes "82259512".
            outcode = outcode & gencode
        Next
        ' The number of padding zeros is counted over the raw text, carriage returns included: 5
        ' characters give 2 zeros, 1 character gives none. Getcode never produces a 0, so decProc
        ' can drop every 0 without knowing where it was put.
        For i = 1 To Int(frmMain.rtbIN.Text.Length / 2)
            Randomize()
            ' sti lies between i and outcode.Length - 1, because Int((Length - i) * Rnd()) runs
            ' from 0 to Length - i - 1. So a zero never goes before the first digit or after the
            ' last one. Example: Length 12 and i = 1 allow positions 1..11.
            Dim sti As Integer = Int((outcode.Length - i) * Rnd()) + i
            outcode = outcode.Insert(sti, "0")
        Next
        ' Kept within 0..99999 and written with five digits, so a key set below 11111 in decrypt
        ' mode still gives five key digits.
        key = (CInt((frmMain.CKey1.lb1.Text & frmMain.CKey1.lb2.Text & frmMain.CKey1.lb3.Text & frmMain.CKey1.lb4.Text & frmMain.CKey1.lb5.Text)) - 1111 + 100000) Mod 100000
        ' Each insert position is counted from the current end and falls after the previous
        ' insert, so no insert shifts a digit placed earlier. With final length N, key digits 2,
        ' 1, 0, 4 and 3 end at N-35, N-29, N-23, N-17 and N-11, exactly where decProc reads them.
        ' outcode needs at least 30 digits here, or Insert throws ArgumentOutOfRangeException.
        ' Seven plain characters give 28 + 3 = 31 digits; six give 24 + 3 = 27.
        outcode = outcode.Insert(outcode.Length - 30, key.ToString("00000").Chars(2))
        outcode = outcode.Insert(outcode.Length - 25, key.ToString("00000").Chars(1))
        outcode = outcode.Insert(outcode.Length - 20, key.ToString("00000").Chars(0))
        outcode = outcode.Insert(outcode.Length - 15, key.ToString("00000").Chars(4))
        outcode = outcode.Insert(outcode.Length - 10, key.ToString("00000").Chars(3))
        ' Moves the last 17 digits to the front, and decProc moves the first 17 back to the end.
        ' Example: with 40 digits, indexes 23..39 become 0..16 and the old 0..22 follow them. Two
        ' of the key digits, at N-17 and N-11, land among the moved block.
        outcode = outcode.Substring(outcode.Length - 17, 17) & outcode.Remove(outcode.Length - 17, 17)
        ' The result stays in outcode; this sub does not write it to any control. counterik and
        ' rsBar are reset before timS is enabled. The buttons and the input box are then locked,
        ' and nothing in this module unlocks them.
        counterik = 0
        frmMain.rsBar.Width = 1
        frmMain.timS.Enabled = True
        frmMain.cmdDO.Enabled = False
        frmMain.cmdCopy.Enabled = False
        frmMain.cmdPaste.Enabled = False
        frmMain.cmdSwitch.Enabled = False
        frmMain.rtbIN.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Decrypts the digit string in enctext into dectext by running doProc's steps backwards. It
    ''' rotates, reads and checks the key, removes the key digits, drops the padding zeros, and then
    ''' decodes four digits at a time. enctext must be set before the call and hold only digits, at
    ''' least 35 of them. Every character goes through CInt, which throws on anything else, and the
    ''' key offsets reach back to N-35.
    ''' </summary>
    Public Sub decProc()

        ' Moves the first 17 digits back to the end, undoing the rotation in doProc. After this,
        ' the key digits sit again at their fixed offsets from the end.
        enctext = enctext & enctext.Substring(0, 17)
        enctext = enctext.Remove(0, 17)
        ' Rebuilds the key in digit order 0 to 4 from N-23, N-29, N-35, N-11 and N-17. Example:
        ' key 34160 puts 3 at N-23, 4 at N-29, 1 at N-35, 6 at N-11 and 0 at N-17, so enckey reads
        ' "34160".
        enckey = enctext.Chars(enctext.Length - 23) & enctext.Chars(enctext.Length - 29) & enctext.Chars(enctext.Length - 35) & enctext.Chars(enctext.Length - 11) & enctext.Chars(enctext.Length - 17)
        ' Adds back the 1111 that doProc subtracted and compares the result with the labels read
        ' as a number. Example: 34160 + 1111 = 35271, which matches labels 3, 5, 2, 7, 1. On a
        ' mismatch the sub leaves with enctext already rotated back, so running decProc again on
        ' the same enctext rotates it a second time.
        If (CInt(enckey) + 1111) Mod 100000 <> CInt(frmMain.CKey1.lb1.Text & frmMain.CKey1.lb2.Text & frmMain.CKey1.lb3.Text & frmMain.CKey1.lb4.Text & frmMain.CKey1.lb5.Text) Then
            frmMes.lblMes.Text = "Incorrect numbers or encryption key"
            frmMes.ShowDialog()
            Exit Sub
        End If
        frmMain.rtbOUT.ZoomFactor = 0.8
        ' Removes the five key digits, starting with the one nearest the end, so each removal
        ' leaves the earlier offsets untouched. With starting length N, the offsets 11, 16, 21, 26
        ' and 31 from the shrinking length hit N-11, N-17, N-23, N-29 and N-35 in turn.
        enctext = enctext.Remove(enctext.Length - 11, 1)
        enctext = enctext.Remove(enctext.Length - 16, 1)
        enctext = enctext.Remove(enctext.Length - 21, 1)
        enctext = enctext.Remove(enctext.Length - 26, 1)
        enctext = enctext.Remove(enctext.Length - 31, 1)
        For i = 0 To enctext.Length - 1
            ' Maps each digit back to the base digit of its group: 1..3 become 1, 4..6 become 4
            ' and 7..9 become 7. This undoes the random 0..2 that Getcode added. A 0 matches no
            ' branch and is dropped, which removes all padding zeros. Example: "8523" becomes
            ' "7411".
            If CInt(enctext.Chars(i).ToString) > 0 And CInt(enctext.Chars(i).ToString) < 4 Then
                enctext2 = enctext2 & "1"
            ElseIf CInt(enctext.Chars(i).ToString) > 3 And CInt(enctext.Chars(i).ToString) < 7 Then
                enctext2 = enctext2 & "4"
            ElseIf CInt(enctext.Chars(i).ToString) > 6 And CInt(enctext.Chars(i).ToString) < 10 Then
                enctext2 = enctext2 & "7"
            End If
        Next
        ' doProc emits four digits per character, so once the key digits and zeros are gone the
        ' length is a multiple of four. Each pass decodes the first four digits and then cuts them
        ' off, so index 0 always starts the next group.
        For k = 1 To enctext2.Length / 4
            ' Example: the digits "7411" give currchar 7411, and GiveChar then sets decchar to
            ' "b".
            currchar = CInt(enctext2.Chars(0).ToString & enctext2.Chars(1).ToString & enctext2.Chars(2).ToString & enctext2.Chars(3).ToString)
            GiveChar()
            dectext = dectext & decchar
            enctext2 = enctext2.Remove(0, 4)
        Next
        ' Uses the same timer start as doProc, but only cmdDec, cmdCopy and cmdPaste are disabled
        ' here. dectext holds the decoded text at this point.
        counterik = 0
        frmMain.rsBar.Width = 1
        frmMain.timS.Enabled = True
        frmMain.cmdDec.Enabled = False
        frmMain.cmdCopy.Enabled = False
        frmMain.cmdPaste.Enabled = False
    End Sub
    ''' <summary>
    ''' Sets gencode to four random digits for inputchar. Each listed character has a four-digit
    ''' base code made only of the digits 1, 4 and 7. Every digit gets a random 0..2 added, so 1
    ''' gives 1..3, 4 gives 4..6 and 7 gives 7..9. decProc recovers the base from these ranges, and
    ''' each character has 81 possible encodings. An unlisted character gives an empty gencode; the
    ''' one exception is the line feed, built in Case Else.
    ''' </summary>
    Public Sub Getcode()
        Randomize()
        Dim thchar As Integer
        ' Only lowercase letters are listed, plus some accented letters, digits and punctuation.
        ' Each accented letter shares the base code of its plain letter, so "é" is encoded exactly
        ' like "e" and comes back from GiveChar as "e".
        Select Case inputchar
            Case "a", "ä", "á"
                thchar = 7114
                ' Each digit of thchar is taken as text and has Int(3 * Rnd()), a value from 0 to
                ' 2, added to it. Example: 7114 with offsets 1, 1, 0 and 2 gives "8216".
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "b"
                thchar = 7411
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "c", "č"
                thchar = 1477
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "d", "ď"
                thchar = 7441
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "e", "é", "ě"
                thchar = 4114
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "f"
                thchar = 7447
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "g"
                thchar = 7147
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "h"
                thchar = 4447
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "i", "í"
                thchar = 7171
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "j"
                thchar = 1414
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "k"
                thchar = 7474
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "l", "ĺ", "ľ"
                thchar = 1441
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "m"
                thchar = 7117
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "n", "ň"
                thchar = 1447
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "o", "ó", "ô", "ö"
                thchar = 4417
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "p"
                thchar = 4471
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "q"
                thchar = 1744
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "r", "ŕ", "ř"
                thchar = 7144
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "s", "š"
                thchar = 4111
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "t", "ť"
                thchar = 4777
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "u", "ú", "ü"
                thchar = 4144
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "v"
                thchar = 4744
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "w"
                thchar = 4414
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "x"
                thchar = 4474
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "y", "ý"
                thchar = 1771
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "z", "ž"
                thchar = 7774
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case " "
                thchar = 1741
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "."
                thchar = 1114
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case ":"
                thchar = 1717
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case ","
                thchar = 7711
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "?"
                thchar = 1474
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "!"
                thchar = 7777
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "-"
                thchar = 4774
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "0"
                thchar = 1144
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "1"
                thchar = 1177
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "2"
                thchar = 4477
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "3"
                thchar = 7414
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "4"
                thchar = 4141
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "5"
                thchar = 4747
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "6"
                thchar = 4714
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "7"
                thchar = 4174
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "8"
                thchar = 7744
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "9"
                thchar = 4411
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case ";"
                thchar = 1111
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "+"
                thchar = 7771
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "*"
                thchar = 1117
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "/"
                thchar = 4444
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "("
                thchar = 1417
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case ")"
                thchar = 1714
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "@"
                thchar = 7141
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "€"
                thchar = 4171
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "$"
                thchar = 7417
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "&"
                thchar = 7714
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "%"
                thchar = 4177
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "'"
                thchar = 1411
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "_"
                thchar = 1141
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case "\"
                thchar = 1711
                gencode = (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(0).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(1).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(2).ToString)).ToString & (Int(3 * Rnd()) + CInt(thchar.ToString.Chars(3).ToString)).ToString
            Case Else
                ' A line feed is built here directly from the ranges 4..6, 4..6, 4..6 and 1..3.
                ' decProc reduces these to 4441, the code GiveChar turns into vbCr. Example:
                ' "5632" becomes 4441, so a line break comes back as a carriage return.
                If Asc(inputchar) = 10 Then
                    gencode = Int(3 * Rnd()) + 4 & (Int(3 * Rnd()) + 4) & (Int(3 * Rnd()) + 4) & (Int(3 * Rnd()) + 1)
                Else
                    ' Any other character, including a carriage return, leaves gencode empty.
                    ' doProc refuses the whole text on an empty gencode unless the character is a
                    ' carriage return.
                    gencode = ""
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Turns a base code made of 1, 4 and 7 back into one character in decchar. Of the 81 possible
    ''' base codes, 58 have a case here. A code added to Getcode needs a matching case here, or it
    ''' will not decode.
    ''' </summary>
    Public Sub GiveChar()
        Select Case currchar
            Case 7114
                decchar = "a"
            Case 7411
                decchar = "b"
            Case 1477
                decchar = "c"
            Case 7441
                decchar = "d"
            Case 4114
                decchar = "e"
            Case 7447
                decchar = "f"
            Case 7147
                decchar = "g"
            Case 4447
                decchar = "h"
            Case 7171
                decchar = "i"
            Case 1414
                decchar = "j"
            Case 7474
                decchar = "k"
            Case 1441
                decchar = "l"
            Case 7117
                decchar = "m"
            Case 1447
                decchar = "n"
            Case 4417
                decchar = "o"
            Case 4471
                decchar = "p"
            Case 1744
                decchar = "q"
            Case 7144
                decchar = "r"
            Case 4111
                decchar = "s"
            Case 4777
                decchar = "t"
            Case 4144
                decchar = "u"
            Case 4744
                decchar = "v"
            Case 4414
                decchar = "w"
            Case 4474
                decchar = "x"
            Case 1771
                decchar = "y"
            Case 7774
                decchar = "z"
            Case 1741
                decchar = " "
            ' 4441 appears in no Getcode case; it is the code Getcode builds for a line feed, and
            ' it decodes as a carriage return.
            Case 4441
                decchar = vbCr
            Case 1114
                decchar = "."
            Case 1717
                decchar = ":"
            Case 7711
                decchar = ","
            Case 1474
                decchar = "?"
            Case 7777
                decchar = "!"
            Case 4774
                decchar = "-"
            Case 1144
                decchar = "0"
            Case 1177
                decchar = "1"
            Case 4477
                decchar = "2"
            Case 7414
                decchar = "3"
            Case 4141
                decchar = "4"
            Case 4747
                decchar = "5"
            Case 4714
                decchar = "6"
            Case 4174
                decchar = "7"
            Case 7744
                decchar = "8"
            Case 4411
                decchar = "9"
            Case 1111
                decchar = ";"
            Case 7771
                decchar = "+"
            Case 1117
                decchar = "*"
            Case 4444
                decchar = "/"
            Case 1417
                decchar = "("
            Case 1714
                decchar = ")"
            Case 7141
                decchar = "@"
            Case 4171
                decchar = "€"
            Case 7417
                decchar = "$"
            Case 7714
                decchar = "&"
            Case 4177
                decchar = "%"
            Case 1411
                decchar = "'"
            Case 1141
                decchar = "_"
            ' When currchar matches none of these cases, decchar is not assigned and keeps the
            ' character set by the previous call.
            Case 1711
                decchar = "\"
        End Select
    End Sub

End Module
