''' <summary>
''' Form with three tabs: an about page with links, a page that builds an NPC spawn line, and a page
''' that builds an object spawn call.
''' </summary>
Public Class Menu1


    ''' <summary>
    ''' Closes this form and then Login. Button7 and Button3 do the same, so a change here should be
    ''' copied to all three.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Login.Close()
    End Sub

    ''' <summary>
    ''' Builds one tab-separated spawn line in TextBox8 from the NPC chosen in ComboBox1, the walk
    ''' choice in ComboBox2 and the seven text boxes, then fills in the paste instructions.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' All nine inputs count as missing only when their Text is empty. Whitespace or
        ' non-numbers pass, and nothing is parsed.
        Dim checkinfo As Boolean = (ComboBox1.Text = "" Or ComboBox2.Text = "" Or TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Or TextBox7.Text = "")
        ' checkChoice is reused for every test below. In a line such as checkChoice =
        ' ComboBox1.Text = "Fire Giant", the first = assigns and the second compares, so
        ' checkChoice holds only the result of the latest test. Each block must set it again
        ' before its If reads it.
        Dim checkChoice As Boolean
        ' The warning does not leave the method. The line below is still built from whatever was
        ' entered, including empty fields.
        If checkinfo = True Then
            ' MsgBox blocks until the user dismisses it. Only then does the method go on to the
            ' NPC blocks.
            MsgBox("Sorry, but you did not fill in the codes correctly. If you use the code given then it will not work!")
        End If
        ' Each NPC block checks the combo text on its own, and only the block whose name matches
        ' writes to TextBox8. The combo boxes accept typed text, so a name that matches no item
        ' leaves TextBox8 holding the previous result. The text must equal the item text in
        ' ComboBox1's list exactly for its id to be used.
        checkChoice = ComboBox1.Text = "Fire Giant"
        ' Every NPC block has this shape: an outer test on ComboBox1, then two inner tests on
        ' ComboBox2. "Yes" and "No" differ, so at most one inner write runs on a click. Every NPC
        ' name is distinct, so at most one outer block matches.
        If checkChoice = True Then
            ' The walk flag is written as "1" for Yes and "0" for No. Any other text in ComboBox2
            ' writes nothing for this NPC.
            checkChoice = ComboBox2.Text = "Yes"
            ' The Yes and No branches differ only in the literal fifth field. The text boxes go in
            ' unchanged, so a coordinate typed as " 3200" with a leading space reaches the output
            ' with that space.
            If checkChoice = True Then
                ' Field order is id, X (TextBox1), Y (TextBox2), height (TextBox3), walk flag, max
                ' hit (TextBox4), attack (TextBox5), defence (TextBox6), description (TextBox7),
                ' then a trailing comment. For example, Fire Giant, X 3200, Y 3400, height 0, Yes,
                ' 10, 50, 40, "Fire Giant" gives "spawn = 110", 3200, 3400, 0, 1, 10, 50, 40 and
                ' Fire Giant, each separated by a tab, followed by the comment. Changing one
                ' branch without the others makes the NPCs disagree on the format.
                TextBox8.Text = "spawn = 110" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            ' This is a new assignment, not an Else, so the No test still runs after Yes has
            ' matched. It is then simply False and leaves the Yes line in TextBox8.
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                ' The line is joined with + on strings only, so nothing is added numerically. If
                ' TextBox4 is empty, the output has two tabs side by side: walk 0, then an empty
                ' field, then the attack value.
                TextBox8.Text = "spawn = 110" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Rock Crab writes id 1265. With X 3200, Y 3400, height 0 and walk No, the line opens with
        ' "spawn = 1265", then 3200, 3400, 0 and 0, each separated by a tab.
        checkChoice = ComboBox1.Text = "Rock Crab"
        If checkChoice = True Then
            ' Yes and No are matched against ComboBox2's text, not its selected index, so the item
            ' texts decide whether any walk flag is written.
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                ' The id is part of the first field's literal, with "spawn = " in front of it. The
                ' first tab therefore comes after the id, not after the equals sign.
                TextBox8.Text = "spawn = 1265" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                ' The trailing comment is joined straight onto TextBox7's text with no tab before
                ' its leading spaces, so it stays part of the description field's line end.
                TextBox8.Text = "spawn = 1265" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Green Dragon writes id 941. The id literal is the only part that tells this block's two
        ' lines apart from those of the other NPC blocks.
        checkChoice = ComboBox1.Text = "Green Dragon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 941" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 941" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Hill Giant writes id 117. The blocks are not in numeric order: 110, 1265, 941 and 117
        ' come one after another, so each block must be read on its own to find an NPC's id.
        checkChoice = ComboBox1.Text = "Hill Giant"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 117" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 117" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Abyssal Demon writes id 1615. For example, walk Yes with max hit 20 gives "spawn =
        ' 1615", X, Y, height, 1, 20, and so on.
        checkChoice = ComboBox1.Text = "Abyssal Demon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 1615" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 1615" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Dust Devil writes id 1624. This is close to Abyssal Demon's 1615, so a typo in either
        ' literal would silently produce the other NPC's range of ids rather than an error.
        checkChoice = ComboBox1.Text = "Dust Devil"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 1624" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 1624" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Barbarian writes id 197. Like every block, it runs whether or not an earlier block
        ' matched, because none of them returns or jumps past the rest.
        checkChoice = ComboBox1.Text = "Barbarian"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 197" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 197" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Dwarf writes id 118. This is one above Hill Giant's 117, so the two blocks differ by a
        ' single digit in their literals.
        checkChoice = ComboBox1.Text = "Dwarf"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 118" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 118" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' King Scorpion writes id 144.
        checkChoice = ComboBox1.Text = "King Scorpion"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 144" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 144" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Deadly Spider writes id 63. The ids vary in length from one to four digits, and the tab
        ' after each keeps the following fields apart regardless of width.
        checkChoice = ComboBox1.Text = "Deadly Spider"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 63" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 63" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Moss Giant writes id 112. Together with Fire Giant's 110 and Ice Giant's 111, these
        ' three giants use consecutive ids.
        checkChoice = ComboBox1.Text = "Moss Giant"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 112" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 112" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Ice Giant writes id 111.
        checkChoice = ComboBox1.Text = "Ice Giant"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 111" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 111" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Guard writes id 9, the shortest id here. Its line starts "spawn = 9" followed directly
        ' by a tab.
        checkChoice = ComboBox1.Text = "Guard"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 9" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 9" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' King Black Dragon writes id 50. Because this test uses equality, not a substring check,
        ' this name does not also satisfy the "Black Dragon" test that follows.
        checkChoice = ComboBox1.Text = "King Black Dragon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 50" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 50" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Black Dragon writes id 54. Selecting "King Black Dragon" leaves this test False, since
        ' the whole text must be equal, so only id 50 is written for that choice.
        checkChoice = ComboBox1.Text = "Black Dragon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 54" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 54" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Red Dragon writes id 53. Black, Red and Blue Dragon use 54, 53 and 55, so adjacent ids
        ' appear in a different order from the blocks.
        checkChoice = ComboBox1.Text = "Red Dragon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 53" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 53" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Blue Dragon writes id 55.
        checkChoice = ComboBox1.Text = "Blue Dragon"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 55" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 55" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Battle Mage writes id 914.
        checkChoice = ComboBox1.Text = "Battle Mage"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 914" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 914" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Dharok writes id 2026. Six blocks from here to Torag each use one id from 2025 through
        ' 2030, with no id repeated, though not in block order.
        checkChoice = ComboBox1.Text = "Dharok"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2026" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2026" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Ahrim writes id 2025, the lowest of the six.
        checkChoice = ComboBox1.Text = "Ahrim"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2025" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2025" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Verac writes id 2030, the highest of the six.
        checkChoice = ComboBox1.Text = "Verac"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2030" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2030" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Guthan writes id 2027.
        checkChoice = ComboBox1.Text = "Guthan"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2027" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2027" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Karil writes id 2028.
        checkChoice = ComboBox1.Text = "Karil"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2028" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2028" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Torag writes id 2029.
        checkChoice = ComboBox1.Text = "Torag"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2029" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 2029" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Troll writes id 72.
        checkChoice = ComboBox1.Text = "Troll"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 72" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 72" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Gnome writes id 163.
        checkChoice = ComboBox1.Text = "Gnome"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 163" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 163" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Zombie writes id 74.
        checkChoice = ComboBox1.Text = "Zombie"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 74" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 74" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' White Wolf writes id 96.
        checkChoice = ComboBox1.Text = "White Wolf"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 96" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 96" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Giant Rat writes id 86. It is the last NPC block. Since every block tests on its own, a
        ' new block placed anywhere among them would give the same result.
        checkChoice = ComboBox1.Text = "Giant Rat"
        If checkChoice = True Then
            checkChoice = ComboBox2.Text = "Yes"
            If checkChoice = True Then
                TextBox8.Text = "spawn = 86" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "1" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
            checkChoice = ComboBox2.Text = "No"
            If checkChoice = True Then
                ' With walk No, Giant Rat at X 3200, Y 3400, height 0 gives "spawn = 86", 3200,
                ' 3400, 0, 0 and then the four remaining fields.
                TextBox8.Text = "spawn = 86" + vbTab + TextBox1.Text + vbTab + TextBox2.Text + vbTab + TextBox3.Text + vbTab + "0" + vbTab + TextBox4.Text + vbTab + TextBox5.Text + vbTab + TextBox6.Text + vbTab + TextBox7.Text + "       // Code created by Architect"
            End If
        End If
        ' Set on every click, even when no NPC matched and TextBox8 was left unchanged.
        RichTextBox1.Text = "Open your Source files [Server-Sided]/Data/cfg/Spawn-config.cfg - Now open the file with notepad/++ and hit enter after the first line. Now copy the code above into the line that you have created. *** The Architect Team would please ask that you leave the comment mentioning our software as we have taken the time to help you, and all we ask for in return is that you allow us to claim the section of code. No-one will see it unless you release your source so don't worry about advertisement :) *** Thank you."
    End Sub

    ''' <summary>
    ''' Same close sequence as Button2 and Button3.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This repeats Button2's two calls. This form's FormClosed handler also calls Login.Close,
        ' so Login is reached both from the handler and from the next line.
        Me.Close()
        Login.Close()
    End Sub

    ''' <summary>
    ''' Builds one checkObjectSpawn call in TextBox9 from the object in ComboBox4, the facing in
    ''' ComboBox5, the type in ComboBox7 and the coordinates in TextBox11 and TextBox10.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Both start at 0. An empty or unmatched facing or type therefore ends up as 0, the same
        ' value "South" and "Wall/Door" produce, so the output cannot show the difference.
        Dim facing As Integer
        ' Local Integers declared without a value start at 0 on every call, so a facing or type
        ' from an earlier click never carries into the next one.
        Dim objectType As Integer
        ' It is reused for every test below. Each assignment replaces the previous result before
        ' its If reads it.
        Dim checkChoice As Boolean
        ' Type mapping: "Wall/Door" is 0, "Item on the wall" is 5 and "Solid floor item" is 10.
        ' These must be set before the call strings below read them.
        checkChoice = ComboBox7.Text = "Wall/Door"
        If checkChoice = True Then
            ' With East and Wall/Door, the call ends in ", 3, 0);".
            objectType = 0
        End If
        checkChoice = ComboBox7.Text = "Item on the wall"
        If checkChoice = True Then
            ' With North and "Item on the wall", the last two arguments are 2 and 5.
            objectType = 5
        End If
        checkChoice = ComboBox7.Text = "Solid floor item"
        If checkChoice = True Then
            ' The three type tests use different literals, so at most one of them sets objectType
            ' on a click.
            objectType = 10
        End If
        ' Facing mapping: North is 2, East is 3, South is 0 and West is 1. This is not the list
        ' order, so reordering the combo items does not change the numbers.
        checkChoice = ComboBox5.Text = "North"
        If checkChoice = True Then
            ' With North, X 3090, Y 3500 and a solid floor item, the call ends "3090, 3500, 2,
            ' 10);".
            facing = 2
        End If
        checkChoice = ComboBox5.Text = "East"
        If checkChoice = True Then
            ' East gives 3, the largest facing value. The four facings cover exactly 0 through 3.
            facing = 3
        End If
        checkChoice = ComboBox5.Text = "South"
        If checkChoice = True Then
            ' South writes 0, the value facing already had. The visible result is therefore the
            ' same whether South matched or nothing matched.
            facing = 0
        End If
        checkChoice = ComboBox5.Text = "West"
        If checkChoice = True Then
            ' West gives 1. If two facing tests could both match, the later one would win, but the
            ' four literals differ, so only one can.
            facing = 1
        End If
        ' Runs after the mappings and only warns. The call is still built from empty coordinates
        ' or the default 0 values.
        checkChoice = ComboBox4.Text = "" Or ComboBox5.Text = "" Or ComboBox7.Text = "" Or TextBox10.Text = "" Or TextBox11.Text = ""
        ' In the line above, Or has lower precedence than =, so it reads as five comparisons
        ' joined by Or. Any single empty text makes checkChoice True. For example, filled
        ' coordinates with an empty ComboBox7 still give True.
        If checkChoice = True Then
            ' This uses the same warning text as the NPC tab. The instructions and the call are
            ' still written after it.
            MsgBox("Sorry, but you did not fill in the codes correctly. If you use the code given then it will not work!")
        End If
        ' Written before the object is matched, so the instructions appear even when ComboBox4
        ' holds text that matches no object.
        RichTextBox2.Text = "Open your Source files [Server-Sided]/src/server/world/ObjectManager.java - Now open the file with notepad/++ and hit CTRL+F and search for 'public void loadCustomSpawns(Client c) {'. Now copy the code above and paste the code below the line you just searched for. *** The Architect Team would please ask that you leave the comment mentioning our software as we have taken the time to help you, and all we ask for in return is that you allow us to claim the section of code. No-one will see it unless you release your source so don't worry about advertisement :) *** Thank you."
        ' Argument order is object id, X (TextBox11), Y (TextBox10), facing, type. TextBox10 sits
        ' under the Y label, so swapping the two boxes here would swap the coordinates. An
        ' unmatched object name leaves TextBox9 with its previous text.
        checkChoice = ComboBox4.Text = "Remove Exisiting Object"
        ' This entry writes -1 as the object id. It is the only negative id. Its literal must
        ' match the combo item as written here for the removal call to be produced.
        If checkChoice = True Then
            ' For example, X 3090, Y 3500, East and "Solid floor item" give
            ' "c.getPA().checkObjectSpawn(-1, 3090, 3500, 3, 10);" followed by the trailing
            ' comment.
            TextBox9.Text = "c.getPA().checkObjectSpawn(-1, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Invisible Wall writes id 0. With South and Wall/Door it gives checkObjectSpawn(0, X, Y,
        ' 0, 0), so id, facing and type are all 0.
        checkChoice = ComboBox4.Text = "Invisible Wall"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(0, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Bank writes id 2213.
        checkChoice = ComboBox4.Text = "Bank"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(2213, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Portal writes id 2467.
        checkChoice = ComboBox4.Text = "Portal"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(2467, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Door writes id 1591. Choosing Door does not set objectType; the type still comes only
        ' from ComboBox7, so a Door can be built with any of the three types.
        checkChoice = ComboBox4.Text = "Door"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(1591, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Guilded Altar writes id 409. With Lunar Altar's 410 and Chaos Altar's 411, three altars
        ' use consecutive ids, though the blocks list them in a different order.
        checkChoice = ComboBox4.Text = "Guilded Altar"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(409, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Chaos Altar writes id 411.
        checkChoice = ComboBox4.Text = "Chaos Altar"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(411, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Ancient Altar writes id 6552, far outside the 409 to 411 range of the other altars.
        checkChoice = ComboBox4.Text = "Ancient Altar"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(6552, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Lunar Altar writes id 410.
        checkChoice = ComboBox4.Text = "Lunar Altar"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(410, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Warning Sign writes id 1032.
        checkChoice = ComboBox4.Text = "Warning Sign"
        If checkChoice = True Then
            TextBox9.Text = "c.getPA().checkObjectSpawn(1032, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
        ' Lever writes id 2424. It is the last object block, and any new object block needs the
        ' same argument order to match the others.
        checkChoice = ComboBox4.Text = "Lever"
        If checkChoice = True Then
            ' The coordinates go in as typed text, while facing and type pass through ToString.
            ' Only the last two arguments are therefore always integers.
            TextBox9.Text = "c.getPA().checkObjectSpawn(2424, " + TextBox11.Text + ", " + TextBox10.Text + ", " + facing.ToString() + ", " + objectType.ToString() + ");     // Code created by Architect"
        End If
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the default browser. The other link buttons
    ''' below work the same way.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The address literal is the whole argument, so changing the page means editing only this
        ' string. The handler does not wait for the browser after Process.Start returns.
        Process.Start("http://garviro.com/forum/index.php?board=12.0")
    End Sub

    ''' <summary>
    ''' This one opens the site's front page, not a forum board like Button4, Button5 and Button6.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Process.Start("http://garviro.com")
    End Sub

    ''' <summary>
    ''' This opens a different board from Button4 and Button5. The link handlers share no state and
    ''' can be changed independently.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("http://garviro.com/forum/index.php?board=15.0")
    End Sub

    ''' <summary>
    ''' This opens another board. Its address differs from Button4's and Button6's only in the board
    ''' number.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start("http://garviro.com/forum/index.php?board=13.0")
    End Sub

    ''' <summary>
    ''' Same close sequence as Button2 and Button7.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This repeats Button2 and Button7. Me.Close leads to FormClosed, which also calls
        ' Login.Close.
        Me.Close()
        Login.Close()
    End Sub

    ''' <summary>
    ''' Closing this form by its title bar also closes the hidden Login, which ends the program.
    ''' </summary>
    Private Sub Menu1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs on every close of this form, including those started by Me.Close in Button2,
        ' Button3 and Button7. On those paths Login.Close is called both here and in the button
        ' handler.
        Login.Close()
    End Sub
End Class
