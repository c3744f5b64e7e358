' Keeps single-letter text boxes in step with the R10 and R20 arrays of fclsALE39. Each
' TextChanged handler stores the box's text in its matching element when the text is exactly "C",
' "B" or "D". Otherwise it writes the stored element back into the box, so each element holds the
' last accepted letter and a rejected entry snaps back to it. tbR1010 maps to R10(10), and tbR201
' through tbR2020 map to R20(1) through R20(20), the digits after "tbR20" giving the index. After
' each change and on each click, the handler selects all text, so the next keystroke replaces the
' entry instead of being added to it.
Partial Public Class frmLoadout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Among these handlers, this is the only one that touches R10, and it uses index 10 only.
    ''' </summary>
    Private Sub tbR1010_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR1010.TextChanged
        ' The test is on the whole text, so "C" passes while "CB" or "C " with a trailing space
        ' fails and falls to the restore branch.
        If tbR1010.Text = "C" Or tbR1010.Text = "B" Or tbR1010.Text = "D" Then
            fclsALE39.R10(10) = tbR1010.Text
        Else
            ' If the restored value differs from the current text, assigning Text raises
            ' TextChanged again; a stored "C", "B" or "D" then passes the test and is stored
            ' unchanged, so that second pass ends without further changes.
            tbR1010.Text = fclsALE39.R10(10)
        End If
        ' With the text selected, a typed letter replaces it: if the box shows "C" and the user
        ' types "D", the text becomes "D" and is stored; typing "7" instead gives "7", which is
        ' rejected, and the box returns to "C".
        tbR1010.SelectAll()
    End Sub

    ''' <summary>
    ''' Without this, a click would place the caret and a typed letter would be added to the
    ''' existing one, such as "CD", which fails the test and reverts.
    ''' </summary>
    Private Sub tbR1010_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR1010.Click
        tbR1010.SelectAll()
    End Sub

    ''' <summary>
    ''' From here on, each box writes R20 at the index given by the digits after "tbR20", which is 1
    ''' for this box.
    ''' </summary>
    Private Sub tbR201_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR201.TextChanged
        If tbR201.Text = "C" Or tbR201.Text = "B" Or tbR201.Text = "D" Then
            fclsALE39.R20(1) = tbR201.Text
        Else
            tbR201.Text = fclsALE39.R20(1)
        End If
        tbR201.SelectAll()
    End Sub

    ''' <summary>
    ''' Same select-on-click rule as for tbR1010, so a single keystroke replaces this box's letter.
    ''' </summary>
    Private Sub tbR201_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbR201.Click
        tbR201.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 2; the reject path reads back the same element it would have written.
    ''' </summary>
    Private Sub tbR202_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tbR202.TextChanged
        If tbR202.Text = "C" Or tbR202.Text = "B" Or tbR202.Text = "D" Then
            fclsALE39.R20(2) = tbR202.Text
        Else
            tbR202.Text = fclsALE39.R20(2)
        End If
        tbR202.SelectAll()
    End Sub

    ''' <summary>
    ''' The Handles clause continues on the next line, but it binds the same way as the one-line
    ''' handlers.
    ''' </summary>
    Private Sub tbR202_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles tbR202.Click
        tbR202.SelectAll()
    End Sub

    Private Sub tbR203_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR203.TextChanged
        If tbR203.Text = "C" Or tbR203.Text = "B" Or tbR203.Text = "D" Then
            fclsALE39.R20(3) = tbR203.Text
        Else
            tbR203.Text = fclsALE39.R20(3)
        End If
        tbR203.SelectAll()
    End Sub

    Private Sub tbR203_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR203.Click
        tbR203.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 4. The boxes share no state with each other, so an entry in one never changes another
    ''' box or element.
    ''' </summary>
    Private Sub tbR204_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR204.TextChanged
        If tbR204.Text = "C" Or tbR204.Text = "B" Or tbR204.Text = "D" Then
            fclsALE39.R20(4) = tbR204.Text
        Else
            tbR204.Text = fclsALE39.R20(4)
        End If
        tbR204.SelectAll()
    End Sub

    Private Sub tbR204_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR204.Click
        tbR204.SelectAll()
    End Sub

    Private Sub tbR205_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR205.TextChanged
        If tbR205.Text = "C" Or tbR205.Text = "B" Or tbR205.Text = "D" Then
            fclsALE39.R20(5) = tbR205.Text
        Else
            tbR205.Text = fclsALE39.R20(5)
        End If
        tbR205.SelectAll()
    End Sub

    Private Sub tbR205_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR205.Click
        tbR205.SelectAll()
    End Sub

    Private Sub tbR206_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR206.TextChanged
        If tbR206.Text = "C" Or tbR206.Text = "B" Or tbR206.Text = "D" Then
            fclsALE39.R20(6) = tbR206.Text
        Else
            tbR206.Text = fclsALE39.R20(6)
        End If
        tbR206.SelectAll()
    End Sub

    Private Sub tbR206_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR206.Click
        tbR206.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 7; like the others, an accepted letter is stored even when it equals the value already
    ''' held.
    ''' </summary>
    Private Sub tbR207_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR207.TextChanged
        If tbR207.Text = "C" Or tbR207.Text = "B" Or tbR207.Text = "D" Then
            fclsALE39.R20(7) = tbR207.Text
        Else
            tbR207.Text = fclsALE39.R20(7)
        End If
        tbR207.SelectAll()
    End Sub

    Private Sub tbR207_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR207.Click
        tbR207.SelectAll()
    End Sub

    Private Sub tbR208_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR208.TextChanged
        If tbR208.Text = "C" Or tbR208.Text = "B" Or tbR208.Text = "D" Then
            fclsALE39.R20(8) = tbR208.Text
        Else
            tbR208.Text = fclsALE39.R20(8)
        End If
        tbR208.SelectAll()
    End Sub

    Private Sub tbR208_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR208.Click
        tbR208.SelectAll()
    End Sub

    Private Sub tbR209_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR209.TextChanged
        If tbR209.Text = "C" Or tbR209.Text = "B" Or tbR209.Text = "D" Then
            fclsALE39.R20(9) = tbR209.Text
        Else
            tbR209.Text = fclsALE39.R20(9)
        End If
        tbR209.SelectAll()
    End Sub

    Private Sub tbR209_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR209.Click
        tbR209.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 10 here is R20(10), a different element from the R10(10) used by tbR1010.
    ''' </summary>
    Private Sub tbR2010_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2010.TextChanged
        If tbR2010.Text = "C" Or tbR2010.Text = "B" Or tbR2010.Text = "D" Then
            fclsALE39.R20(10) = tbR2010.Text
        Else
            tbR2010.Text = fclsALE39.R20(10)
        End If
        tbR2010.SelectAll()
    End Sub

    Private Sub tbR2010_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2010.Click
        tbR2010.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 11. From this box onward, the digits after "tbR20" are two characters long.
    ''' </summary>
    Private Sub tbR2011_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2011.TextChanged
        If tbR2011.Text = "C" Or tbR2011.Text = "B" Or tbR2011.Text = "D" Then
            fclsALE39.R20(11) = tbR2011.Text
        Else
            tbR2011.Text = fclsALE39.R20(11)
        End If
        tbR2011.SelectAll()
    End Sub

    Private Sub tbR2011_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2011.Click
        tbR2011.SelectAll()
    End Sub

    Private Sub tbR2012_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2012.TextChanged
        If tbR2012.Text = "C" Or tbR2012.Text = "B" Or tbR2012.Text = "D" Then
            fclsALE39.R20(12) = tbR2012.Text
        Else
            tbR2012.Text = fclsALE39.R20(12)
        End If
        tbR2012.SelectAll()
    End Sub

    Private Sub tbR2012_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2012.Click
        tbR2012.SelectAll()
    End Sub

    Private Sub tbR2013_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2013.TextChanged
        If tbR2013.Text = "C" Or tbR2013.Text = "B" Or tbR2013.Text = "D" Then
            fclsALE39.R20(13) = tbR2013.Text
        Else
            tbR2013.Text = fclsALE39.R20(13)
        End If
        tbR2013.SelectAll()
    End Sub

    Private Sub tbR2013_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2013.Click
        tbR2013.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 14; a rejected entry restores R20(14), not any value the user typed earlier.
    ''' </summary>
    Private Sub tbR2014_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2014.TextChanged
        If tbR2014.Text = "C" Or tbR2014.Text = "B" Or tbR2014.Text = "D" Then
            fclsALE39.R20(14) = tbR2014.Text
        Else
            tbR2014.Text = fclsALE39.R20(14)
        End If
        tbR2014.SelectAll()
    End Sub

    Private Sub tbR2014_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2014.Click
        tbR2014.SelectAll()
    End Sub

    Private Sub tbR2015_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2015.TextChanged
        If tbR2015.Text = "C" Or tbR2015.Text = "B" Or tbR2015.Text = "D" Then
            fclsALE39.R20(15) = tbR2015.Text
        Else
            tbR2015.Text = fclsALE39.R20(15)
        End If
        tbR2015.SelectAll()
    End Sub

    Private Sub tbR2015_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2015.Click
        tbR2015.SelectAll()
    End Sub

    Private Sub tbR2016_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2016.TextChanged
        If tbR2016.Text = "C" Or tbR2016.Text = "B" Or tbR2016.Text = "D" Then
            fclsALE39.R20(16) = tbR2016.Text
        Else
            tbR2016.Text = fclsALE39.R20(16)
        End If
        tbR2016.SelectAll()
    End Sub

    Private Sub tbR2016_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2016.Click
        tbR2016.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 17, following the same accept-or-restore pattern.
    ''' </summary>
    Private Sub tbR2017_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2017.TextChanged
        If tbR2017.Text = "C" Or tbR2017.Text = "B" Or tbR2017.Text = "D" Then
            fclsALE39.R20(17) = tbR2017.Text
        Else
            tbR2017.Text = fclsALE39.R20(17)
        End If
        tbR2017.SelectAll()
    End Sub

    Private Sub tbR2017_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2017.Click
        tbR2017.SelectAll()
    End Sub

    Private Sub tbR2018_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2018.TextChanged
        If tbR2018.Text = "C" Or tbR2018.Text = "B" Or tbR2018.Text = "D" Then
            fclsALE39.R20(18) = tbR2018.Text
        Else
            tbR2018.Text = fclsALE39.R20(18)
        End If
        tbR2018.SelectAll()
    End Sub

    Private Sub tbR2018_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2018.Click
        tbR2018.SelectAll()
    End Sub

    Private Sub tbR2019_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2019.TextChanged
        If tbR2019.Text = "C" Or tbR2019.Text = "B" Or tbR2019.Text = "D" Then
            fclsALE39.R20(19) = tbR2019.Text
        Else
            tbR2019.Text = fclsALE39.R20(19)
        End If
        tbR2019.SelectAll()
    End Sub

    Private Sub tbR2019_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2019.Click
        tbR2019.SelectAll()
    End Sub

    ''' <summary>
    ''' Index 20 is the highest R20 element that these handlers read or write.
    ''' </summary>
    Private Sub tbR2020_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2020.TextChanged
        If tbR2020.Text = "C" Or tbR2020.Text = "B" Or tbR2020.Text = "D" Then
            fclsALE39.R20(20) = tbR2020.Text
        Else
            tbR2020.Text = fclsALE39.R20(20)
        End If
        tbR2020.SelectAll()
    End Sub

    ''' <summary>
    ''' The last click handler; like the rest, it only changes the selection, not the text or the
    ''' arrays.
    ''' </summary>
    Private Sub tbR2020_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbR2020.Click
        tbR2020.SelectAll()
    End Sub

End Class
