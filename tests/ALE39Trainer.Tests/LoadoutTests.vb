' The windows share one display and the loadout arrays are Shared, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoadoutTests

    ' Starts the main window, clicks its Loadout button and, while the dialog is open, hands both
    ' windows to check; then clicks OK. Returns the dialog once OK has closed it.
    Private Shared Function WithLoadout(ByVal check As Action(Of fclsALE39, frmLoadout)) As frmLoadout
        Dim main As New fclsALE39
        Dim dialog As frmLoadout = Nothing
        Dim failure As Exception = Nothing
        ' With Tick and Interval this is the Windows Forms timer, so it ticks on the UI thread
        ' inside the dialog's modal loop while ShowDialog blocks.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim open = Application.OpenForms.OfType(Of frmLoadout)().FirstOrDefault()
                If open Is Nothing Then Return
                ' Seeing the dialog again on a later tick means OK left it open; closing it ends
                ' ShowDialog, so the test fails rather than hangs.
                If dialog IsNot Nothing Then
                    failure = New Exception("OK left the Loadout dialog open")
                    open.Close()
                    Return
                End If
                dialog = open
                ' A failed check is kept and rethrown after Application.Run, and OK is still
                ' clicked so the run can finish.
                Try
                    check(main, dialog)
                Catch ex As Exception
                    failure = ex
                End Try
                CType(dialog.Controls.Find("btnOK", True)(0), Button).PerformClick()
            End Sub
        AddHandler main.Shown,
            Sub()
                timer.Start()
                ' Posting lets Shown return first; the click blocks in ShowDialog until OK closes
                ' the dialog, and then Close ends Application.Run.
                main.BeginInvoke(New MethodInvoker(
                    Sub()
                        CType(main.Controls.Find("btnLoadout", True)(0), Button).PerformClick()
                        main.Close()
                    End Sub))
            End Sub
        Application.Run(main)
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        ' Null means no tick ever saw the dialog.
        Assert.NotNull(dialog)
        Return dialog
    End Function

    Private Shared Function Box(ByVal dialog As frmLoadout, ByVal name As String) As TextBox
        Return CType(dialog.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' Owner is main because the click handler calls ShowDialog(Me).
    ''' </summary>
    <Fact>
    Public Sub LoadoutButtonOpensDialogOwnedByMainWindow()
        WithLoadout(Sub(main, dialog)
                        Assert.Same(main, dialog.Owner)
                        Assert.True(dialog.Visible)
                        Assert.Equal("Loadout", dialog.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EveryOpeningResetsEachSlotToItsDefault()
        WithLoadout(Sub(main, dialog)
                        ' tbL101 is L10 slot 1 and tbR2020 is R20 slot 20.
                        Box(dialog, "tbL101").Text = "D"
                        Box(dialog, "tbR2020").Text = "B"
                    End Sub)
        Assert.Equal("D", fclsALE39.L10(1))
        WithLoadout(Sub(main, dialog)
                        ' Each pair names a Shared array and its default. Slots start at 1 because
                        ' element 0 is unused, so R20 slot 20 must read D again after being set to
                        ' B.
                        For Each group In {"L10:C", "R10:C", "L20:B", "R20:D"}
                            Dim parts = group.Split(":"c)
                            Dim stored = CType(GetType(fclsALE39).GetField(parts(0)).GetValue(Nothing), String())
                            For n = 1 To stored.Length - 1
                                Assert.Equal(parts(1), stored(n))
                                Assert.Equal(parts(1), Box(dialog, "tb" & parts(0) & n).Text)
                            Next
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub TypedLetterIsStoredAtOnceAndStaysAfterOK()
        ' Asserting inside the check shows each letter reaches the array before OK; tbL1010 is the
        ' top slot of L10.
        Dim dialog = WithLoadout(Sub(main, d)
                                     Box(d, "tbR2017").Text = "B"
                                     Assert.Equal("B", fclsALE39.R20(17))
                                     Box(d, "tbL1010").Text = "D"
                                     Assert.Equal("D", fclsALE39.L10(10))
                                 End Sub)
        Assert.False(dialog.Visible)
        Assert.Equal("B", fclsALE39.R20(17))
        Assert.Equal("D", fclsALE39.L10(10))
    End Sub

    <Fact>
    Public Sub OtherTextRevertsToTheStoredLetter()
        WithLoadout(Sub(main, dialog)
                        Dim slot = Box(dialog, "tbL201")
                        slot.Text = "D"
                        ' A foreign letter, two letters and an empty box each snap back to D
                        ' without touching the array.
                        For Each entry In {"X", "DB", ""}
                            slot.Text = entry
                            Assert.Equal("D", slot.Text)
                            Assert.Equal("D", fclsALE39.L20(1))
                        Next
                    End Sub)
    End Sub
End Class
