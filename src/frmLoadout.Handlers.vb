Partial Public Class frmLoadout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every load of the form, so each opening resets every slot to its default load and
    ''' discards earlier entries. Only the stored loads are set here; the text boxes keep whatever
    ''' text they already show.
    ''' </summary>
    Private Sub frmLoadout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both loops share this one counter. The second loop starts again at 1, so nothing carries
        ' over from the ten-slot pass into the twenty-slot pass.
        Dim I As Integer
        ' Indices start at 1, not 0. Slot n of each group is element n, matching the number at the
        ' end of the text box name.
        For I = 1 To 10
            ' Both ten-slot groups default to "C".
            fclsALE39.L10(I) = "C"
            ' The last pass writes index 10 of both ten-slot arrays. Each must accept index 10, or
            ' Load stops with an IndexOutOfRangeException before any twenty-slot default is set.
            fclsALE39.R10(I) = "C"
        Next I
        ' Of the twenty-slot groups, the left defaults to "B" and the right to "D".
        For I = 1 To 20
            ' Each default here is one of the three letters the handlers accept. That is what
            ' makes a later restore put back a value the nested TextChanged call will store rather
            ' than reject. For example, with I = 15, L20(15) gets "B", and tbL2015 shows "B" again
            ' after any rejected keystroke until a different letter is accepted.
            fclsALE39.L20(I) = "B"
            ' The highest index written is 20, so both twenty-slot arrays must accept index 20.
            ' The right twenty-slot group starts every slot at "D", unlike the left group's "B".
            fclsALE39.R20(I) = "D"
        Next I
    End Sub

    ''' <summary>
    ''' Every accepted entry is stored the moment it is typed. Closing therefore has no commit step
    ''' and cannot undo edits made while the form was open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The letters are kept in fclsALE39's arrays, not in fields of this form, so closing does
        ' not clear them. They survive until the next Load overwrites them with the defaults.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks the single-letter entry for slot 1 of the left ten-slot group. The same pattern
    ''' repeats for every box below; only the box and the array element change.
    ''' </summary>
    Private Sub tbL101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL101.TextChanged
        ' Only an exact match is accepted. Under the default Option Compare Binary the test is
        ' case-sensitive, and the whole text must equal one letter, so "c", " C", "CB" and an
        ' empty box are all rejected. Deleting the letter therefore never leaves a slot blank.
        If tbL101.Text = "C" Or tbL101.Text = "B" Or tbL101.Text = "D" Then
            ' An accepted value is stored at once; there is no separate save.
            fclsALE39.L10(1) = tbL101.Text
        Else
            ' Restoring the text raises TextChanged again from inside this handler. When the
            ' stored value is one of the three letters, the nested call accepts it, stores it back
            ' unchanged and returns, so the recursion stops after one level.
            tbL101.Text = fclsALE39.L10(1)
        End If
        ' Selecting everything after each change makes the next keystroke replace the whole entry
        ' instead of inserting beside it. This keeps the box at one character. Without it, typing
        ' after a restore would produce two letters and be rejected again.
        tbL101.SelectAll()
    End Sub

    ''' <summary>
    ''' Clicking would otherwise drop the caret inside the text. Selecting all lets a single
    ''' keystroke replace the slot's letter.
    ''' </summary>
    Private Sub tbL101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL101.Click
        ' Click arrives after the mouse press has already placed the caret. Selecting here
        ' replaces that caret position with a whole-text selection.
        tbL101.SelectAll()
    End Sub

    ''' <summary>
    ''' Worked example of the accept path: the box shows "C" fully selected and the user types "D".
    ''' The text becomes "D", the test passes, L10(2) becomes "D", and SelectAll highlights the "D"
    ''' so the next letter replaces it too.
    ''' </summary>
    Private Sub tbL102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL102.TextChanged
        ' The tests are joined with Or, not OrElse, so all three comparisons always run. They have
        ' no side effects, so the outcome equals that of a short-circuit test.
        If tbL102.Text = "C" Or tbL102.Text = "B" Or tbL102.Text = "D" Then
            fclsALE39.L10(2) = tbL102.Text
        Else
            ' Worked example of the reject path: typing "x" over a selected "D" leaves the text
            ' "x". This line writes L10(2), here "D", back into the box. That raises TextChanged
            ' again, and the nested call accepts "D" and stores it unchanged.
            tbL102.Text = fclsALE39.L10(2)
        End If
        ' On a rejected entry this line runs twice, first at the end of the nested call and then
        ' here. Both calls leave the same whole-text selection.
        tbL102.SelectAll()
    End Sub

    Private Sub tbL102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL102.Click
        tbL102.SelectAll()
    End Sub

    ''' <summary>
    ''' When this block is copied for another box, the box name and the array index must change
    ''' together. If they do not, this box stores its letter in another slot and restores from that
    ''' slot.
    ''' </summary>
    Private Sub tbL103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL103.TextChanged
        If tbL103.Text = "C" Or tbL103.Text = "B" Or tbL103.Text = "D" Then
            fclsALE39.L10(3) = tbL103.Text
        Else
            ' Until a valid letter is typed here, L10(3) still holds Load's "C". A rejected
            ' keystroke therefore shows "C", even if the box displayed some other letter before
            ' the edit.
            tbL103.Text = fclsALE39.L10(3)
        End If
        tbL103.SelectAll()
    End Sub

    Private Sub tbL103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL103.Click
        tbL103.SelectAll()
    End Sub

    Private Sub tbL104_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL104.TextChanged
        If tbL104.Text = "C" Or tbL104.Text = "B" Or tbL104.Text = "D" Then
            ' The box text itself is stored, not a code or a position. After any accepted entry,
            ' L10(4) holds exactly "C", "B" or "D".
            fclsALE39.L10(4) = tbL104.Text
        Else
            ' A pasted "BD" or "B " fails every whole-text comparison, so the paste is undone as a
            ' unit and the box returns to the letter in L10(4).
            tbL104.Text = fclsALE39.L10(4)
        End If
        tbL104.SelectAll()
    End Sub

    Private Sub tbL104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL104.Click
        tbL104.SelectAll()
    End Sub

    Private Sub tbL105_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL105.TextChanged
        If tbL105.Text = "C" Or tbL105.Text = "B" Or tbL105.Text = "D" Then
            fclsALE39.L10(5) = tbL105.Text
        Else
            ' Pressing Backspace or Delete leaves an empty text, which matches none of the three
            ' letters. The box refills at once with L10(5), so the slot can be changed but never
            ' cleared.
            tbL105.Text = fclsALE39.L10(5)
        End If
        tbL105.SelectAll()
    End Sub

    Private Sub tbL105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL105.Click
        tbL105.SelectAll()
    End Sub

    Private Sub tbL106_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL106.TextChanged
        If tbL106.Text = "C" Or tbL106.Text = "B" Or tbL106.Text = "D" Then
            ' Typing over a selected valid letter with another valid letter changes the slot
            ' directly. For example, "B" then "C" leaves L10(6) = "C" with no restore in between.
            fclsALE39.L10(6) = tbL106.Text
        Else
            tbL106.Text = fclsALE39.L10(6)
        End If
        tbL106.SelectAll()
    End Sub

    Private Sub tbL106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL106.Click
        tbL106.SelectAll()
    End Sub

    Private Sub tbL107_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL107.TextChanged
        If tbL107.Text = "C" Or tbL107.Text = "B" Or tbL107.Text = "D" Then
            fclsALE39.L10(7) = tbL107.Text
        Else
            ' The restore reads the stored letter for this same slot, so the box snaps back to its
            ' last accepted letter for slot 7. It does not fall back to a group-wide default.
            tbL107.Text = fclsALE39.L10(7)
        End If
        tbL107.SelectAll()
    End Sub

    Private Sub tbL107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL107.Click
        tbL107.SelectAll()
    End Sub
    Private Sub tbL108_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL108.TextChanged
        If tbL108.Text = "C" Or tbL108.Text = "B" Or tbL108.Text = "D" Then
            fclsALE39.L10(8) = tbL108.Text
        Else
            ' Because the restore comes from L10(8), the box and the stored slot agree again after
            ' any rejected keystroke, even if they differed before it.
            tbL108.Text = fclsALE39.L10(8)
        End If
        tbL108.SelectAll()
    End Sub

    Private Sub tbL108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL108.Click
        tbL108.SelectAll()
    End Sub
    Private Sub tbL109_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL109.TextChanged
        If tbL109.Text = "C" Or tbL109.Text = "B" Or tbL109.Text = "D" Then
            ' Slot 9 is the last single-digit suffix in this group. The next box's name gains a
            ' second "10" rather than becoming "tbL110".
            fclsALE39.L10(9) = tbL109.Text
        Else
            tbL109.Text = fclsALE39.L10(9)
        End If
        tbL109.SelectAll()
    End Sub

    Private Sub tbL109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL109.Click
        tbL109.SelectAll()
    End Sub

    ''' <summary>
    ''' The name ends in 1010 because this is slot 10 of the L10 group, written to L10(10).
    ''' </summary>
    Private Sub tbL1010_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL1010.TextChanged
        If tbL1010.Text = "C" Or tbL1010.Text = "B" Or tbL1010.Text = "D" Then
            ' Index 10 is the top of the range Load fills for the ten-slot arrays. An entry here
            ' writes that last element.
            fclsALE39.L10(10) = tbL1010.Text
        Else
            tbL1010.Text = fclsALE39.L10(10)
        End If
        tbL1010.SelectAll()
    End Sub

    Private Sub tbL1010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL1010.Click
        tbL1010.SelectAll()
    End Sub

    ''' <summary>
    ''' Left twenty-slot group: tbL20n writes L20(n), for example tbL2015 writes L20(15). The
    ''' accept-or-restore rule is the same as above.
    ''' </summary>
    Private Sub tbL201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL201.TextChanged
        ' This group's slots start at "B" from Load, not "C". Until another letter is accepted
        ' here, a rejected entry in tbL201 restores "B".
        If tbL201.Text = "C" Or tbL201.Text = "B" Or tbL201.Text = "D" Then
            fclsALE39.L20(1) = tbL201.Text
        Else
            ' The restore reads L20(1), not L10(1). The left twenty-slot and ten-slot groups keep
            ' separate letters even for the same slot number.
            tbL201.Text = fclsALE39.L20(1)
        End If
        tbL201.SelectAll()
    End Sub

    Private Sub tbL201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL201.Click
        tbL201.SelectAll()
    End Sub

    Private Sub tbL202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL202.TextChanged
        If tbL202.Text = "C" Or tbL202.Text = "B" Or tbL202.Text = "D" Then
            ' L20(2) changes only when the whole box text is exactly "C", "B" or "D". Lower-case
            ' or padded entries leave it as it was.
            fclsALE39.L20(2) = tbL202.Text
        Else
            tbL202.Text = fclsALE39.L20(2)
        End If
        tbL202.SelectAll()
    End Sub

    Private Sub tbL202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL202.Click
        tbL202.SelectAll()
    End Sub
    Private Sub tbL203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL203.TextChanged
        If tbL203.Text = "C" Or tbL203.Text = "B" Or tbL203.Text = "D" Then
            fclsALE39.L20(3) = tbL203.Text
        Else
            ' Example: the box shows "B", and the user presses "q" over the selection. The text
            ' "q" is rejected, L20(3) still holds "B", and the nested call writes "B" back
            ' unchanged.
            tbL203.Text = fclsALE39.L20(3)
        End If
        tbL203.SelectAll()
    End Sub

    Private Sub tbL203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL203.Click
        tbL203.SelectAll()
    End Sub

    Private Sub tbL204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL204.TextChanged
        If tbL204.Text = "C" Or tbL204.Text = "B" Or tbL204.Text = "D" Then
            ' Slots are independent: storing "D" in L20(4) leaves every neighbouring element as it
            ' was.
            fclsALE39.L20(4) = tbL204.Text
        Else
            tbL204.Text = fclsALE39.L20(4)
        End If
        tbL204.SelectAll()
    End Sub

    Private Sub tbL204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL204.Click
        tbL204.SelectAll()
    End Sub

    Private Sub tbL205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL205.TextChanged
        If tbL205.Text = "C" Or tbL205.Text = "B" Or tbL205.Text = "D" Then
            fclsALE39.L20(5) = tbL205.Text
        Else
            ' After a restore the box again shows L20(5). The SelectAll that follows leaves it
            ' ready to be overwritten by the next keystroke.
            tbL205.Text = fclsALE39.L20(5)
        End If
        tbL205.SelectAll()
    End Sub

    Private Sub tbL205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL205.Click
        tbL205.SelectAll()
    End Sub

    Private Sub tbL206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL206.TextChanged
        If tbL206.Text = "C" Or tbL206.Text = "B" Or tbL206.Text = "D" Then
            ' The value stored is the box text itself. Code that later reads L20(6) therefore sees
            ' one of the same three strings that Load assigns.
            fclsALE39.L20(6) = tbL206.Text
        Else
            tbL206.Text = fclsALE39.L20(6)
        End If
        tbL206.SelectAll()
    End Sub

    Private Sub tbL206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL206.Click
        tbL206.SelectAll()
    End Sub

    Private Sub tbL207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL207.TextChanged
        If tbL207.Text = "C" Or tbL207.Text = "B" Or tbL207.Text = "D" Then
            fclsALE39.L20(7) = tbL207.Text
        Else
            ' If L20(7) held a letter outside the accepted three, this restore would write a value
            ' the nested call rejects. Keeping the defaults in Load among "C", "B" and "D" keeps
            ' that from arising.
            tbL207.Text = fclsALE39.L20(7)
        End If
        tbL207.SelectAll()
    End Sub

    Private Sub tbL207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL207.Click
        tbL207.SelectAll()
    End Sub
    Private Sub tbL208_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL208.TextChanged
        If tbL208.Text = "C" Or tbL208.Text = "B" Or tbL208.Text = "D" Then
            fclsALE39.L20(8) = tbL208.Text
        Else
            ' The restore takes no account of what the user typed. Any unaccepted text, whatever
            ' its length, is replaced by the single stored letter for slot 8.
            tbL208.Text = fclsALE39.L20(8)
        End If
        tbL208.SelectAll()
    End Sub

    Private Sub tbL208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL208.Click
        tbL208.SelectAll()
    End Sub
    Private Sub tbL209_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL209.TextChanged
        If tbL209.Text = "C" Or tbL209.Text = "B" Or tbL209.Text = "D" Then
            ' This is the last single-digit slot of the left twenty-slot group. From tbL2010 on,
            ' the two-digit suffix is the index.
            fclsALE39.L20(9) = tbL209.Text
        Else
            tbL209.Text = fclsALE39.L20(9)
        End If
        tbL209.SelectAll()
    End Sub

    Private Sub tbL209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL209.Click
        tbL209.SelectAll()
    End Sub

    ''' <summary>
    ''' From slot 10 on the suffix has two digits: tbL2010 writes L20(10).
    ''' </summary>
    Private Sub tbL2010_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2010.TextChanged
        If tbL2010.Text = "C" Or tbL2010.Text = "B" Or tbL2010.Text = "D" Then
            ' A two-digit suffix means the index is 10 or higher. Here "2010" is the group 20
            ' followed by slot 10.
            fclsALE39.L20(10) = tbL2010.Text
        Else
            tbL2010.Text = fclsALE39.L20(10)
        End If
        tbL2010.SelectAll()
    End Sub

    Private Sub tbL2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2010.Click
        tbL2010.SelectAll()
    End Sub
    Private Sub tbL2011_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2011.TextChanged
        If tbL2011.Text = "C" Or tbL2011.Text = "B" Or tbL2011.Text = "D" Then
            ' The index written here must be 11 to match the box name tbL2011. Using 1 would
            ' silently overwrite tbL201's slot.
            fclsALE39.L20(11) = tbL2011.Text
        Else
            tbL2011.Text = fclsALE39.L20(11)
        End If
        tbL2011.SelectAll()
    End Sub

    Private Sub tbL2011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2011.Click
        tbL2011.SelectAll()
    End Sub

    Private Sub tbL2012_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2012.TextChanged
        If tbL2012.Text = "C" Or tbL2012.Text = "B" Or tbL2012.Text = "D" Then
            ' Accepted example: typing "C" over a selected "B" stores "C" in L20(12), replacing
            ' Load's "B" for this slot.
            fclsALE39.L20(12) = tbL2012.Text
        Else
            tbL2012.Text = fclsALE39.L20(12)
        End If
        tbL2012.SelectAll()
    End Sub

    Private Sub tbL2012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2012.Click
        tbL2012.SelectAll()
    End Sub

    Private Sub tbL2013_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2013.TextChanged
        If tbL2013.Text = "C" Or tbL2013.Text = "B" Or tbL2013.Text = "D" Then
            fclsALE39.L20(13) = tbL2013.Text
        Else
            ' On rejection, the nested TextChanged call raised by this assignment performs the
            ' store, writing the same letter back into L20(13).
            tbL2013.Text = fclsALE39.L20(13)
        End If
        tbL2013.SelectAll()
    End Sub

    Private Sub tbL2013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2013.Click
        tbL2013.SelectAll()
    End Sub

    Private Sub tbL2014_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2014.TextChanged
        If tbL2014.Text = "C" Or tbL2014.Text = "B" Or tbL2014.Text = "D" Then
            ' Slot 14 keeps the same index for the box name suffix and the array element, as every
            ' box in this group does.
            fclsALE39.L20(14) = tbL2014.Text
        Else
            tbL2014.Text = fclsALE39.L20(14)
        End If
        tbL2014.SelectAll()
    End Sub

    Private Sub tbL2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2014.Click
        tbL2014.SelectAll()
    End Sub

    Private Sub tbL2015_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2015.TextChanged
        If tbL2015.Text = "C" Or tbL2015.Text = "B" Or tbL2015.Text = "D" Then
            fclsALE39.L20(15) = tbL2015.Text
        Else
            ' Slot 15 follows the same restore rule: a rejected entry reloads L20(15) into the
            ' box, never a blank or a partial text.
            tbL2015.Text = fclsALE39.L20(15)
        End If
        tbL2015.SelectAll()
    End Sub

    Private Sub tbL2015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2015.Click
        tbL2015.SelectAll()
    End Sub

    Private Sub tbL2016_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2016.TextChanged
        If tbL2016.Text = "C" Or tbL2016.Text = "B" Or tbL2016.Text = "D" Then
            ' Each handler writes only its own element. The order in which the user edits the
            ' boxes does not affect what the other slots hold.
            fclsALE39.L20(16) = tbL2016.Text
        Else
            tbL2016.Text = fclsALE39.L20(16)
        End If
        tbL2016.SelectAll()
    End Sub

    Private Sub tbL2016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2016.Click
        tbL2016.SelectAll()
    End Sub

    Private Sub tbL2017_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2017.TextChanged
        If tbL2017.Text = "C" Or tbL2017.Text = "B" Or tbL2017.Text = "D" Then
            fclsALE39.L20(17) = tbL2017.Text
        Else
            ' Example: deleting the letter in tbL2017 empties the text, the empty string is
            ' rejected, and this line reloads L20(17), initially "B".
            tbL2017.Text = fclsALE39.L20(17)
        End If
        tbL2017.SelectAll()
    End Sub

    Private Sub tbL2017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2017.Click
        tbL2017.SelectAll()
    End Sub

    Private Sub tbL2018_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2018.TextChanged
        If tbL2018.Text = "C" Or tbL2018.Text = "B" Or tbL2018.Text = "D" Then
            ' Slot 18 stores the accepted letter directly, with no conversion and no further
            ' check.
            fclsALE39.L20(18) = tbL2018.Text
        Else
            tbL2018.Text = fclsALE39.L20(18)
        End If
        tbL2018.SelectAll()
    End Sub

    Private Sub tbL2018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2018.Click
        tbL2018.SelectAll()
    End Sub

    Private Sub tbL2019_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2019.TextChanged
        If tbL2019.Text = "C" Or tbL2019.Text = "B" Or tbL2019.Text = "D" Then
            fclsALE39.L20(19) = tbL2019.Text
        Else
            ' Because this restore also raises TextChanged, any code added above the If statement
            ' runs twice on a rejected entry. Side effects belong only in the accept branch.
            tbL2019.Text = fclsALE39.L20(19)
        End If
        tbL2019.SelectAll()
    End Sub

    Private Sub tbL2019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2019.Click
        tbL2019.SelectAll()
    End Sub

    Private Sub tbL2020_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2020.TextChanged
        If tbL2020.Text = "C" Or tbL2020.Text = "B" Or tbL2020.Text = "D" Then
            ' Index 20 is the last element Load fills for L20. It is the highest slot any left
            ' twenty-slot box writes.
            fclsALE39.L20(20) = tbL2020.Text
        Else
            tbL2020.Text = fclsALE39.L20(20)
        End If
        tbL2020.SelectAll()
    End Sub

    Private Sub tbL2020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbL2020.Click
        tbL2020.SelectAll()
    End Sub

    ''' <summary>
    ''' Right ten-slot group: tbR10n writes R10(n). The accept-or-restore rule is the same as for
    ''' the left boxes.
    ''' </summary>
    Private Sub tbR101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR101.TextChanged
        ' The right ten-slot boxes store into R10, which is separate from L10. Slot 1 here and
        ' tbL101 keep their own letters, both starting at "C".
        If tbR101.Text = "C" Or tbR101.Text = "B" Or tbR101.Text = "D" Then
            fclsALE39.R10(1) = tbR101.Text
        Else
            ' A rejected entry in this box restores R10(1), never the left group's L10(1).
            tbR101.Text = fclsALE39.R10(1)
        End If
        tbR101.SelectAll()
    End Sub

    Private Sub tbR101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR101.Click
        tbR101.SelectAll()
    End Sub

    Private Sub tbR102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR102.TextChanged
        If tbR102.Text = "C" Or tbR102.Text = "B" Or tbR102.Text = "D" Then
            ' Example: typing "B" over a selected "C" sets R10(2) to "B" and leaves L10(2)
            ' untouched.
            fclsALE39.R10(2) = tbR102.Text
        Else
            tbR102.Text = fclsALE39.R10(2)
        End If
        tbR102.SelectAll()
    End Sub

    Private Sub tbR102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR102.Click
        tbR102.SelectAll()
    End Sub

    Private Sub tbR103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR103.TextChanged
        If tbR103.Text = "C" Or tbR103.Text = "B" Or tbR103.Text = "D" Then
            fclsALE39.R10(3) = tbR103.Text
        Else
            ' Clearing this box triggers the restore from R10(3), so the slot can only move
            ' between the three accepted letters.
            tbR103.Text = fclsALE39.R10(3)
        End If
        tbR103.SelectAll()
    End Sub

    Private Sub tbR103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR103.Click
        tbR103.SelectAll()
    End Sub

    Private Sub tbR104_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR104.TextChanged
        If tbR104.Text = "C" Or tbR104.Text = "B" Or tbR104.Text = "D" Then
            ' As in the left group, the suffix after "tbR10" is the array index. R10(4) belongs to
            ' tbR104.
            fclsALE39.R10(4) = tbR104.Text
        Else
            tbR104.Text = fclsALE39.R10(4)
        End If
        tbR104.SelectAll()
    End Sub

    Private Sub tbR104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR104.Click
        tbR104.SelectAll()
    End Sub

    Private Sub tbR105_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR105.TextChanged
        If tbR105.Text = "C" Or tbR105.Text = "B" Or tbR105.Text = "D" Then
            fclsALE39.R10(5) = tbR105.Text
        Else
            ' The nested TextChanged call raised here finds the restored letter valid and stores
            ' it again. That ends the exchange after one re-entry.
            tbR105.Text = fclsALE39.R10(5)
        End If
        tbR105.SelectAll()
    End Sub

    Private Sub tbR105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR105.Click
        tbR105.SelectAll()
    End Sub

    Private Sub tbR106_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR106.TextChanged
        If tbR106.Text = "C" Or tbR106.Text = "B" Or tbR106.Text = "D" Then
            ' Only the exact upper-case letters reach this line. R10(6) therefore never holds
            ' lower-case or padded text.
            fclsALE39.R10(6) = tbR106.Text
        Else
            tbR106.Text = fclsALE39.R10(6)
        End If
        tbR106.SelectAll()
    End Sub

    Private Sub tbR106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR106.Click
        tbR106.SelectAll()
    End Sub

    Private Sub tbR107_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR107.TextChanged
        If tbR107.Text = "C" Or tbR107.Text = "B" Or tbR107.Text = "D" Then
            fclsALE39.R10(7) = tbR107.Text
        Else
            ' Example: a pasted "CC" fails all three comparisons, so the box returns to R10(7).
            tbR107.Text = fclsALE39.R10(7)
        End If
        tbR107.SelectAll()
    End Sub

    Private Sub tbR107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR107.Click
        tbR107.SelectAll()
    End Sub
    Private Sub tbR108_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR108.TextChanged
        If tbR108.Text = "C" Or tbR108.Text = "B" Or tbR108.Text = "D" Then
            ' Slot 8 of the right ten-slot group is written only here and by Load.
            fclsALE39.R10(8) = tbR108.Text
        Else
            tbR108.Text = fclsALE39.R10(8)
        End If
        tbR108.SelectAll()
    End Sub

    Private Sub tbR108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR108.Click
        tbR108.SelectAll()
    End Sub
    Private Sub tbR109_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR109.TextChanged
        If tbR109.Text = "C" Or tbR109.Text = "B" Or tbR109.Text = "D" Then
            ' If this index did not match the box name, the box would read and write another
            ' slot's letter, so the name and the index must stay in step.
            fclsALE39.R10(9) = tbR109.Text
        Else
            tbR109.Text = fclsALE39.R10(9)
        End If
        tbR109.SelectAll()
    End Sub

    Private Sub tbR109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbR109.Click
        ' Selecting on click lets the user replace the slot 9 letter with a single keystroke. The
        ' TextChanged handler then checks and stores it.
        tbR109.SelectAll()
    End Sub

End Class
