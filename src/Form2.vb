Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' guess is the upper-cased letter typed in TextBox1; wordLength is the length of the hidden word
    ' and letterzero to letternine its first to tenth characters; revealed counts the positions
    ' shown and misses counts wrong guesses.
    Dim guess As String
    ''' <summary>
    ''' Written only by Button25_Click, as the character count of TextBox2. Button26_Click reads it
    ''' in three places: to pick the slot for each matched position, as the target of the win test,
    ''' and to choose how many letter fields the game-over message joins.
    ''' </summary>
    Dim wordLength As Integer
    ''' <summary>
    ''' Starts at 0 when the form is created. Each matching position block adds 1, and only the win
    ''' and game-over resets set it back to 0. Button25_Click leaves it alone, so a round relies on
    ''' one of those resets, or on a new form, having left it at 0.
    ''' </summary>
    Dim revealed As Integer
    ''' <summary>
    ''' Goes up by 1 only in the miss branch, and its new value picks which part of the figure
    ''' appears. Within a round its values run from 1 to 10, because the tenth miss sets it back to
    ''' 0 in the same click; a win resets it too.
    ''' </summary>
    Dim misses As Integer
    ''' <summary>
    ''' Button25_Click fills each one with Mid on one position of TextBox2, 1 for letterzero through
    ''' 10 for letternine, and passes it through UCase. Each therefore holds at most one upper-case
    ''' character. Because guess is upper-cased too, a word typed as "Cat" is matched by a guess of
    ''' "c", "a" or "t".
    ''' </summary>
    Dim letterzero, letterone, lettertwo, letterthree, letterfour, letterfive, lettersix, letterseven, lettereight, letternine As String

    ''' <summary>
    ''' Handles one guess from TextBox1. A new letter runs through ten separate position checks, one
    ''' per letter of the hidden word, and then a final check decides whether it was a miss. Because
    ''' each position has its own Select block, a letter that occurs at several positions is
    ''' revealed and counted at each of them in the same click.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' UCase makes the already-used check ignore case. Every label compared in the next Select
        ' is only ever written from guess, so those labels already hold upper case.
        guess = UCase(TextBox1.Text)
        ' The first Case whose list holds a value equal to guess is taken. The label texts are
        ' read at the moment of the click, so the list matches the board as it stands before this
        ' guess is applied.
        Select Case guess
            ' Label4 to Label13 hold revealed letters and Label19 to Label28 hold missed letters,
            ' so a letter already placed in either set matches here. This check keeps revealed from
            ' counting the same position twice and keeps a repeated miss from drawing another
            ' part.
            Case Label4.Text, Label5.Text, Label6.Text, Label7.Text, Label8.Text, Label9.Text, Label10.Text, Label11.Text, Label12.Text, Label13.Text, Label19.Text, Label20.Text, Label21.Text, Label22.Text, Label23.Text, Label24.Text, Label25.Text, Label26.Text, Label27.Text, Label28.Text
                ' TextBox1 is not cleared on this path. The Clear at the end runs only for a new
                ' letter, so the repeated letter stays in the box.
                MessageBox.Show("You have already used this letter.", "ALREADY USED")
            ' A letter that reaches this branch has not yet been placed on the board for this
            ' word. The ten position blocks and then the miss check run for it in that order. The
            ' order fixes two things: slots fill from left to right, and the win test sees the
            ' count after each position. The miss check reads only the letter fields, not revealed
            ' or any label.
            Case Else
                ' Each of these ten Select blocks compares guess with one letter field and has no
                ' link to the others. For the word "BOOK", a guess of "O" equals letterone and
                ' lettertwo, passes through both of those blocks, and raises revealed by 2.
                Select Case guess
                    ' letterzero to letternine hold the hidden word one character each, and
                    ' wordLength is its length: the game-over message joins exactly the first
                    ' wordLength of them.
                    Case letterzero
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' The word is centred across the ten slots Label4 to Label13. The first
                            ' letter goes to Label(8 - (wordLength - 1) \ 2) and each later letter
                            ' one slot to the right. For wordLength = 5 that is 8 - 2 = 6, so the
                            ' letters fill Label6 to Label10; for wordLength = 10 they fill Label4
                            ' to Label13. Every position block below follows this rule, so a layout
                            ' change has to be made in all of them.
                            Case 1
                                ' A one-letter word sits alone in Label8, the slot the centring
                                ' rule gives for wordLength = 1: 8 - (1 - 1) \ 2 = 8.
                                Label8.Text = guess
                                ' revealed counts positions, not distinct letters, so a
                                ' letter found at two positions adds 2 during one click.
                                revealed = revealed + 1
                            ' For wordLength = 2, (2 - 1) \ 2 is 0 under integer division, so the
                            ' first letter starts at Label8, just as it does for a one-letter
                            ' word.
                            Case 2
                                Label8.Text = guess
                                revealed = revealed + 1
                            ' For wordLength = 3, (3 - 1) \ 2 = 1, so the word starts one slot
                            ' further left, at Label7, and fills Label7 to Label9.
                            Case 3
                                Label7.Text = guess
                                revealed = revealed + 1
                            ' wordLength = 4 shares the start slot Label7 with wordLength = 3,
                            ' because (4 - 1) \ 2 also rounds down to 1. The word then ends at
                            ' Label10.
                            Case 4
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 5
                                Label6.Text = guess
                                revealed = revealed + 1
                            ' For wordLength = 6, \ drops the remainder of 5 / 2, giving 2, so six
                            ' letters start at Label6 just like five.
                            Case 6
                                Label6.Text = guess
                                revealed = revealed + 1
                            ' For wordLength = 7, 8 - 3 = 5, so the word takes Label5 to Label11.
                            Case 7
                                Label5.Text = guess
                                revealed = revealed + 1
                            ' wordLength = 8 also gives (8 - 1) \ 2 = 3 and starts at Label5,
                            ' ending one slot further right, at Label12.
                            Case 8
                                Label5.Text = guess
                                revealed = revealed + 1
                            ' For wordLength = 9, 8 - 4 = 4, which is the leftmost slot, so the
                            ' word takes Label4 to Label12.
                            Case 9
                                Label4.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label4.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' The win test runs after every revealed position, not once per click.
                        ' With a repeated letter it fires in the block of that letter's last
                        ' position. Every position holding the letter is revealed during this
                        ' click, and the win needs all positions filled, so no later block can
                        ' match again after the reset. The same test and reset are repeated after
                        ' each of the ten blocks and have to be kept alike.
                        If revealed = wordLength Then
                            ' MessageBox.Show is modal, so the reset that follows runs only after
                            ' the player closes the message. While the message is open, the board
                            ' still shows the completed word.
                            MessageBox.Show("YOU WIN!", "WINNER")
                            ' Both counters go back to 0, so the next word starts with no misses
                            ' and no revealed positions.
                            misses = 0
                            ' revealed has to be back at 0 before the next word's first hit. The
                            ' win test compares it directly with the new wordLength, and
                            ' Button25_Click does not clear it.
                            revealed = 0
                            ' Focus goes to Button25, which reads the next word from TextBox2. The
                            ' Clear just below empties TextBox2, so the other player has to type a
                            ' new word there before pressing Button25 or Enter.
                            Button25.Focus()
                            ' AcceptButton makes Enter press Button25 anywhere on the form, and
                            ' focus moves there too.
                            AcceptButton = Button25
                            ' The guess box is emptied here inside the win branch. The Clear after
                            ' all the blocks runs again on the already empty box once this click's
                            ' checks finish.
                            TextBox1.Clear()
                            ' Clearing both sets of slots also empties the already-used list for
                            ' the next word.
                            TextBox2.Clear()
                            ' All ten revealed slots are cleared, not only the ones this word
                            ' used. The next word may have a different length and land in a
                            ' different range of slots.
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            ' The missed-letter slots are cleared because misses restarts at 0, so
                            ' the next word's first miss writes to Label19 again.
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            ' Every figure part, letter slot and button is set visible here.
                            ' Nothing on this path hides them again.
                            Label1.Visible = True
                            ' Label1 to Label3 are the parts that misses 8, 9 and 10 show one at a
                            ' time. Here they are shown all at once, and Button25_Click hides them
                            ' again when the next round begins.
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            ' Button1 to Button14 are the parts that misses 1 to 7 show in groups.
                            ' Button25_Click hides exactly these fourteen buttons plus Label1 to
                            ' Label3, Label16 and Label17, so the figure restarts empty. Neither
                            ' handler hides Button15 to Button26 or the other labels set visible
                            ' here.
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            ' Button25 starts the next round. AcceptButton was pointed at it
                            ' above, so Enter now presses Button25 instead of Button26.
                            Button25.Visible = True
                            ' After this reset, the letter fields and wordLength still hold the
                            ' finished word. Only Button25_Click replaces them.
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    ' This block and the eight after it repeat the first block's shape for the
                    ' next letter position. In each one the slot is the first letter's slot plus
                    ' the position number, so here it is the start slot plus 1.
                    Case letterone
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' A second letter exists only for words of 2 and up. For wordLength = 2
                            ' the first letter is at Label8, so this one lands at Label9.
                            Case 2
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 3
                                ' wordLength = 3 starts at Label7, so position 1 is Label8, the
                                ' middle of Label7 to Label9.
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 4
                                ' wordLength = 4 also starts at Label7, so the second letter is
                                ' Label8 here as well.
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 5
                                ' wordLength = 5 starts at Label6, so the second letter is at
                                ' Label7.
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 6
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 7
                                ' wordLength = 7 starts at Label5, so 5 + 1 puts the second letter
                                ' at Label6.
                                Label6.Text = guess
                                revealed = revealed + 1
                            Case 8
                                Label6.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' wordLength = 9 starts at Label4, so the second letter is at
                                ' Label5. wordLength = 10 below gives the same slot, because both
                                ' lengths start at Label4.
                                Label5.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label5.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' For the word "AB" guessed as "A" and then "B", the second click reaches
                        ' this test with revealed raised from 1 to 2. That equals wordLength 2, so
                        ' the win fires in this block.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            ' The finished word is removed from TextBox2 here. Button25_Click
                            ' reads that box to set up the next round, so nothing carries over to
                            ' it from this word.
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case lettertwo
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Third letter, words of 3 and up. For wordLength = 3 the letters sit at
                            ' Label7, Label8 and Label9.
                            Case 3
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 4
                                ' wordLength = 4 also starts at Label7, so its third letter is
                                ' Label9 too. Lengths 3 and 4 differ only in whether Label10 is
                                ' used.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 5
                                ' For wordLength = 5, 6 + 2 = 8, the middle of Label6 to Label10.
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 6
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 7
                                ' For wordLength = 7, 5 + 2 = 7.
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 8
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 2 = 6.
                                Label6.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label6.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' For "CAT" guessed as "C", "A" and then "T", the third click reaches this
                        ' test with revealed at 3 and wordLength at 3, so the win fires here.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case letterthree
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Fourth letter, words of 4 and up. wordLength = 4 starts at Label7, so
                            ' this one is Label10.
                            Case 4
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 5
                                ' For wordLength = 5, 6 + 3 = 9.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 6
                                ' wordLength = 6 shares the start slot Label6, so its fourth
                                ' letter is Label9 as well.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 7
                                ' For wordLength = 7, 5 + 3 = 8, the middle of Label5 to Label11.
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 8
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 3 = 7.
                                Label7.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label7.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' For "BOOK" guessed as "B", "O" and then "K": B gives 1, O matches two
                        ' blocks and gives 3, and K brings revealed to 4 here. That equals
                        ' wordLength, so the win fires in this block.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case letterfour
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Fifth letter, words of 5 and up. wordLength = 5 and wordLength = 6
                            ' both start at Label6, putting this letter at Label10.
                            Case 5
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 6
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 7
                                ' For wordLength = 7, 5 + 4 = 9.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 8
                                ' wordLength = 8 also starts at Label5, so its fifth letter is
                                ' Label9 too.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 4 = 8, the middle of Label4 to Label12.
                                Label8.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label8.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' Which block fires the win depends on the order of guesses, not on the
                        ' block's position. For "LEVEL", "L" passes letterzero and this block and
                        ' leaves revealed at 2, short of 5. "E" brings it to 4, and the win then
                        ' fires in the lettertwo block when "V" is guessed.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case letterfive
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Sixth letter, words of 6 and up. wordLength = 6 starts at Label6, so
                            ' the sixth letter ends at Label11.
                            Case 6
                                Label11.Text = guess
                                revealed = revealed + 1
                            Case 7
                                ' For wordLength = 7, 5 + 5 = 10.
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 8
                                ' wordLength = 8 also starts at Label5, so its sixth letter is
                                ' Label10 too.
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 5 = 9.
                                Label9.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label9.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' For "BANANA", a guess of "A" passes letterone, letterthree and this
                        ' block, so revealed reaches 3 here in one click without meeting
                        ' wordLength 6. "N" then adds 2 more, and the "B" click brings it to 6 in
                        ' the letterzero block.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case lettersix
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Seventh letter, words of 7 and up. wordLength = 7 starts at Label5, so
                            ' this letter is at Label11.
                            Case 7
                                Label11.Text = guess
                                revealed = revealed + 1
                            Case 8
                                ' wordLength = 8 also starts at Label5, so its seventh letter is
                                ' Label11 too, and its eighth goes one slot further, to Label12.
                                Label11.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 6 = 10.
                                Label10.Text = guess
                                revealed = revealed + 1
                            Case 10
                                ' wordLength = 10 also starts at Label4, so its seventh letter is
                                ' Label10 as well.
                                Label10.Text = guess
                                revealed = revealed + 1
                        End Select
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    Case letterseven
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Eighth letter, words of 8 and up. wordLength = 8 starts at Label5 and
                            ' ends here at Label12.
                            Case 8
                                Label12.Text = guess
                                revealed = revealed + 1
                            Case 9
                                ' For wordLength = 9, 4 + 7 = 11.
                                Label11.Text = guess
                                revealed = revealed + 1
                            Case 10
                                ' wordLength = 10 also starts at Label4, so its eighth letter is
                                ' Label11 as well.
                                Label11.Text = guess
                                revealed = revealed + 1
                        End Select
                        ' Only words of 8 letters or more reach a wordLength case in this block.
                        ' For any of them, the win fires here only when this position is among the
                        ' last ones revealed.
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************    
                Select Case guess
                    Case lettereight
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Select Case wordLength
                            ' Ninth letter, words of 9 and up. wordLength = 9 and wordLength = 10
                            ' both start at Label4, so this letter is at Label12 for both.
                            Case 9
                                Label12.Text = guess
                                revealed = revealed + 1
                            Case 10
                                Label12.Text = guess
                                revealed = revealed + 1
                        End Select
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    ' A tenth letter exists only for wordLength = 10, whose layout ends at Label13,
                    ' so this block writes there directly without a Select on wordLength.
                    Case letternine
                        '##################################################
                        'CHECK FOR LETTER IN SPECIFIC WORD
                        '##################################################   
                        Label13.Text = guess
                        ' For a ten-letter word whose last letter is guessed last, this raises
                        ' revealed from 9 to 10, and the test below fires the win.
                        revealed = revealed + 1
                        If revealed = wordLength Then
                            MessageBox.Show("YOU WIN!", "WINNER")
                            misses = 0
                            revealed = 0
                            Button25.Focus()
                            AcceptButton = Button25
                            TextBox1.Clear()
                            TextBox2.Clear()
                            Label4.Text = ""
                            Label5.Text = ""
                            Label6.Text = ""
                            Label7.Text = ""
                            Label8.Text = ""
                            Label9.Text = ""
                            Label10.Text = ""
                            Label11.Text = ""
                            Label12.Text = ""
                            Label13.Text = ""
                            Label19.Text = ""
                            Label20.Text = ""
                            Label21.Text = ""
                            Label22.Text = ""
                            Label23.Text = ""
                            Label24.Text = ""
                            Label25.Text = ""
                            Label26.Text = ""
                            Label27.Text = ""
                            Label28.Text = ""
                            'MAKE EVERYTHING VISISBLE
                            Label4.Text = ""
                            Label1.Visible = True
                            Label2.Visible = True
                            Label3.Visible = True
                            Label4.Visible = True
                            Label5.Visible = True
                            Label6.Visible = True
                            Label7.Visible = True
                            Label8.Visible = True
                            Label9.Visible = True
                            Label10.Visible = True
                            Label11.Visible = True
                            Label12.Visible = True
                            Label13.Visible = True
                            Label14.Visible = True
                            Label15.Visible = True
                            Label16.Visible = True
                            Label17.Visible = True
                            Button1.Visible = True
                            Button2.Visible = True
                            Button3.Visible = True
                            Button4.Visible = True
                            Button5.Visible = True
                            Button6.Visible = True
                            Button7.Visible = True
                            Button8.Visible = True
                            Button9.Visible = True
                            Button10.Visible = True
                            Button11.Visible = True
                            Button12.Visible = True
                            Button13.Visible = True
                            Button14.Visible = True
                            Button15.Visible = True
                            Button16.Visible = True
                            Button17.Visible = True
                            Button18.Visible = True
                            Button19.Visible = True
                            Button20.Visible = True
                            Button21.Visible = True
                            Button22.Visible = True
                            Button23.Visible = True
                            Button24.Visible = True
                            Button25.Visible = True
                            Button26.Visible = True
                        End If
                End Select
                '*************************************************
                Select Case guess
                    ' A Case with no body: a guess equal to any of the ten letters counts as a hit
                    ' and does nothing more here. Only Case Else counts a miss.
                    Case letterzero, letterone, lettertwo, letterthree, letterfour, letterfive, lettersix, letterseven, lettereight, letternine
                    ' A guess of more than one character can equal none of the letter fields,
                    ' which hold one character at most. It always lands here and is recorded in
                    ' the next missed-letter slot like a single letter.
                    Case Else
                        '##################################################
                        'WRONG GUESS
                        '##################################################
                        misses = misses + 1
                        ' misses is the miss count, 1 to 10. The nth miss draws the next part and
                        ' writes the letter to Label(18 + n), so the third miss lands in Label21.
                        ' Those slots feed the already-used check at the top.
                        Select Case misses
                            Case 1
                                ' The first miss shows four parts at once.
                                Button1.Visible = True
                                Button2.Visible = True
                                Button3.Visible = True
                                Button4.Visible = True
                                Label19.Text = guess
                            ' The second miss shows three controls at once: Button14, Label16 and
                            ' Label17. Over all ten misses, 19 controls appear, the same 19 that
                            ' Button25_Click hides.
                            Case 2
                                Button14.Visible = True
                                Label16.Visible = True
                                Label17.Visible = True
                                Label20.Text = guess
                            ' Misses 3 to 5 show one part each: Button5, then Button13, then
                            ' Button12.
                            Case 3
                                Button5.Visible = True
                                Label21.Text = guess
                            Case 4
                                Button13.Visible = True
                                Label22.Text = guess
                            Case 5
                                Button12.Visible = True
                                Label23.Text = guess
                            Case 6
                                ' Misses 6 and 7 each show three buttons: Button6 to Button8, then
                                ' Button9 to Button11.
                                Button6.Visible = True
                                Button7.Visible = True
                                Button8.Visible = True
                                Label24.Text = guess
                            Case 7
                                Button9.Visible = True
                                Button10.Visible = True
                                Button11.Visible = True
                                Label25.Text = guess
                            Case 8
                                ' Misses 8 to 10 each show one label: Label1, then Label3, then
                                ' Label2. Label2 is therefore the last part drawn.
                                Label1.Visible = True
                                Label26.Text = guess
                            Case 9
                                Label3.Visible = True
                                Label27.Text = guess
                            ' The tenth miss is the last. After the final part is drawn, the word
                            ' is shown and the game is reset in the same click, so misses never
                            ' goes past 10.
                            Case 10
                                ' This last part becomes visible before the game-over message
                                ' opens, so the figure is complete while the word is shown.
                                Label2.Visible = True
                                Label28.Text = guess
                                '#####################################
                                'SHOW ANSWER WHEN NO MORE GUESSES
                                '#####################################
                                Select Case wordLength
                                    Case 1
                                        ' wordLength picks how many leading letter fields are
                                        ' joined. For a length of 1, that is letterzero alone.
                                        MessageBox.Show("The word was: " & letterzero, "GAME OVER")
                                    Case 2
                                        MessageBox.Show("The word was: " & letterzero & letterone, "GAME OVER")
                                    Case 3
                                        ' The fields are joined as Button25_Click stored them,
                                        ' already upper-cased, so a word typed as "cat" is shown
                                        ' as "CAT".
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo, "GAME OVER")
                                    Case 4
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree, "GAME OVER")
                                    Case 5
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour, "GAME OVER")
                                    Case 6
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour & letterfive, "GAME OVER")
                                    Case 7
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour & letterfive & lettersix, "GAME OVER")
                                    Case 8
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour & letterfive & lettersix & letterseven, "GAME OVER")
                                    Case 9
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour & letterfive & lettersix & letterseven & lettereight, "GAME OVER")
                                    Case 10
                                        ' Only a ten-letter word joins all ten fields.
                                        MessageBox.Show("The word was: " & letterzero & letterone & lettertwo & letterthree & letterfour & letterfive & lettersix & letterseven & lettereight & letternine, "GAME OVER")
                                End Select
                                '#####################################
                                'RESET GAME WHEN NO MORE GUESSES
                                '#####################################
                                misses = 0
                                ' Both counters start over, as after a win, so the next miss is
                                ' counted as the first again.
                                revealed = 0
                                ' This reset hands over to Button25 in the same way the win reset
                                ' does, so either ending leaves focus and the Enter key on
                                ' starting the next round.
                                Button25.Focus()
                                AcceptButton = Button25
                                TextBox1.Clear()
                                ' The message above is built from the letter fields, not from
                                ' TextBox2, so clearing TextBox2 here does not change it. The
                                ' fields keep the old word until Button25_Click replaces them.
                                TextBox2.Clear()
                                ' Missed-letter slots are cleared here and revealed slots just
                                ' below, so the already-used check starts empty for the next word.
                                Label19.Text = ""
                                Label20.Text = ""
                                Label21.Text = ""
                                Label22.Text = ""
                                Label23.Text = ""
                                Label24.Text = ""
                                Label25.Text = ""
                                Label26.Text = ""
                                Label27.Text = ""
                                Label28.Text = ""
                                'MAKE EVERYTHING VISISBLE
                                Label4.Text = ""
                                ' Revealed slots from Label4 to Label13 are all cleared, whatever
                                ' length the finished word had, so the next word's layout starts
                                ' on an empty row.
                                Label5.Text = ""
                                Label6.Text = ""
                                Label7.Text = ""
                                Label8.Text = ""
                                Label9.Text = ""
                                Label10.Text = ""
                                Label11.Text = ""
                                Label12.Text = ""
                                Label13.Text = ""
                                ' As in the win branch, every part and control ends up visible.
                                Label1.Visible = True
                                Label2.Visible = True
                                Label3.Visible = True
                                Label4.Visible = True
                                Label5.Visible = True
                                Label6.Visible = True
                                Label7.Visible = True
                                Label8.Visible = True
                                Label9.Visible = True
                                Label10.Visible = True
                                Label11.Visible = True
                                Label12.Visible = True
                                Label13.Visible = True
                                Label14.Visible = True
                                Label15.Visible = True
                                Label16.Visible = True
                                Label17.Visible = True
                                ' Some of these buttons are already visible from misses 1 to 7.
                                ' Setting Visible to True on a visible control changes nothing, so
                                ' the whole list can run every time.
                                Button1.Visible = True
                                Button2.Visible = True
                                Button3.Visible = True
                                Button4.Visible = True
                                Button5.Visible = True
                                Button6.Visible = True
                                Button7.Visible = True
                                Button8.Visible = True
                                Button9.Visible = True
                                Button10.Visible = True
                                Button11.Visible = True
                                Button12.Visible = True
                                Button13.Visible = True
                                Button14.Visible = True
                                Button15.Visible = True
                                Button16.Visible = True
                                Button17.Visible = True
                                Button18.Visible = True
                                Button19.Visible = True
                                Button20.Visible = True
                                Button21.Visible = True
                                Button22.Visible = True
                                Button23.Visible = True
                                Button24.Visible = True
                                Button25.Visible = True
                                ' After this, the figure stays fully drawn until Button25_Click
                                ' hides its 19 parts for the next round.
                                Button26.Visible = True
                        End Select
                End Select
                ' Runs for every new letter, hit or miss, so the box is empty for the next guess.
                TextBox1.Clear()
        End Select

    End Sub

    ''' <summary>
    ''' Starts a round with the word that the other player typed in TextBox2.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Len counts every character in TextBox2. That count becomes the number of revealed
        ' positions the win test waits for and sets how wide the word's layout is on the board.
        wordLength = Len(TextBox2.Text)
        ' Mid is 1-based, so position 1 is the first character. UCase makes the stored letter
        ' match the upper-cased guess in Button26_Click.
        letterzero = UCase(Mid(TextBox2.Text, 1, 1))
        ' Positions 2 to 10 follow the same pattern, one field each, so a word of n letters has
        ' its letters in the first n fields, in order.
        letterone = UCase(Mid(TextBox2.Text, 2, 1))
        lettertwo = UCase(Mid(TextBox2.Text, 3, 1))
        letterthree = UCase(Mid(TextBox2.Text, 4, 1))
        letterfour = UCase(Mid(TextBox2.Text, 5, 1))
        letterfive = UCase(Mid(TextBox2.Text, 6, 1))
        lettersix = UCase(Mid(TextBox2.Text, 7, 1))
        letterseven = UCase(Mid(TextBox2.Text, 8, 1))
        lettereight = UCase(Mid(TextBox2.Text, 9, 1))
        ' letternine is read from position 10, the last position the board can show; the ten slots
        ' Label4 to Label13 give one slot per field.
        letternine = UCase(Mid(TextBox2.Text, 10, 1))
        'hide the figure again, the win and game-over branches left it visible
        Label1.Visible = False
        ' Label2 is the part the tenth miss shows, Label3 the ninth and Label1 the eighth. All
        ' three are hidden here so they can appear in that order again.
        Label2.Visible = False
        Label3.Visible = False
        ' Label16 and Label17 appear together with Button14 on the second miss, so all three are
        ' hidden here.
        Label16.Visible = False
        Label17.Visible = False
        ' Button1 to Button4 return with the first miss. The hiding below runs through Button14,
        ' which covers every button the miss branch shows, and leaves Button15 and above visible.
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        Button11.Visible = False
        Button12.Visible = False
        Button13.Visible = False
        Button14.Visible = False
        ' AcceptButton moves from Button25, where both resets leave it, to Button26, so Enter now
        ' submits the guess typed in TextBox1.
        AcceptButton = Button26
        ' Focus goes to the guess box. The word stays in TextBox2 until a win or game-over reset
        ' clears it.
        TextBox1.Focus()
    End Sub

End Class
