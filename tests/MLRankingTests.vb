''' <summary>
''' Exercises the ranking window through its real controls, each test on its own STA thread via
''' OnOwnThread. Input files come from MakeEdit and MakeUnnamed, and modal dialogs are answered by
''' arming Answer before clicking the control that opens them. RunProgram starts the program through
''' its assembly entry point and hands the shown window to a callback from a timer tick. Most other
''' tests build the window directly and drive it with Show, Open and PerformClick. SaveChanged holds
''' the edit-then-save sequence that both save tests share; they differ in file type, DLC box, save
''' button and ranking start offset.
''' </summary>
Public Class MLRankingTests

    ''' <summary>
    ''' The timer is armed before Invoke so its tick fires while the program's window is up. The
    ''' tick disposes the timer first so the callback runs once. Both callers close the window
    ''' inside the callback so the program can return.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal onShown As Action(Of MLRanking))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   ' Single throws unless exactly one MLRanking is open, so a
                                   ' stray second window fails the test here.
                                   onShown(Application.OpenForms.OfType(Of MLRanking).Single)
                               End Sub
        timer.Start()
        ' The empty String array is wrapped in an Object array because Invoke takes the entry
        ' point's parameters as objects.
        GetType(MLRanking).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithEditingLocked()
        OnOwnThread(Sub()
                        Dim locked As Boolean() = Nothing
                        RunProgram(Sub(window)
                                       ' The six states are read inside the callback because the
                                       ' window is closed before RunProgram returns.
                                       locked = {window.OpenToolStripMenuItem.Enabled, window.ButtonSave_11.Enabled, window.ButtonSave_1973.Enabled,
                                                 window.GroupBoxSettings.Enabled, window.ButtonAccept.Enabled, window.TextBoxRanking.Enabled}
                                       window.Close()
                                   End Sub)
                        Assert.Equal({False, False, False, False, False, False}, locked)
                    End Sub)
    End Sub

    <Fact>
    Public Sub MenuCloseEndsTheProgram()
        OnOwnThread(Sub()
                        Dim shown As MLRanking = Nothing
                        RunProgram(Sub(window)
                                       shown = window
                                       ' Clicking Close from within the running program lets
                                       ' RunProgram return, and IsDisposed then shows the window
                                       ' was closed rather than hidden.
                                       window.CloseToolStripMenuItem.PerformClick()
                                   End Sub)
                        Assert.True(shown.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheDialogAndClosesIt()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            window.Show()
                            ' Answer is armed before the click because the about dialog is modal
                            ' and PerformClick does not return until it is dismissed; "" presses
                            ' OK without typing.
                            Dim answered = Answer("")
                            window.AboutToolStripMenuItem.PerformClick()
                            ' The answered list keeps the dialog object after it closes, so its
                            ' label can still be read, and Visible false confirms the press closed
                            ' it.
                            Dim dialog = Assert.IsType(Of about)(Assert.Single(answered))
                            Assert.Contains(My.Application.Info.Version.ToString, dialog.LabelVersion.Text)
                            Assert.False(dialog.Visible)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub FileTypeAndDlcBoxesExcludeEachOtherAndGateOpenAndSave()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            window.Show()
                            ' Ticking one file-type box disables the other and enables Open;
                            ' clearing both disables Open again.
                            window.CheckBox11.Checked = True
                            Assert.False(window.CheckBox1973.Enabled)
                            Assert.True(window.OpenToolStripMenuItem.Enabled)
                            window.CheckBox11.Checked = False
                            window.CheckBox1973.Checked = True
                            Assert.False(window.CheckBox11.Enabled)
                            Assert.True(window.OpenToolStripMenuItem.Enabled)
                            window.CheckBox1973.Checked = False
                            Assert.False(window.OpenToolStripMenuItem.Enabled)

                            ' Nothing is open yet, so a DLC box enables no save.
                            window.CheckBox1973.Checked = True
                            window.CheckBox13.Checked = True
                            ' Ticking CheckBox13 locks CheckBox12, the same mutual exclusion the
                            ' file-type boxes keep.
                            Assert.Equal({False, False}, {window.ButtonSave_1973.Enabled, window.CheckBox12.Enabled})
                            window.CheckBox13.Checked = False

                            ' Open ticks CheckBox1973 again and loads an unnamed_1973 file whose
                            ' rankings start at 1918.
                            Open(window, window.CheckBox1973, MakeUnnamed("unnamed_1973.bin", 1918, 0))
                            window.CheckBox12.Checked = True
                            ' CheckBox12 pairs with the 11 file type, which is not open, so it
                            ' enables neither save button but still locks CheckBox13.
                            Assert.Equal({False, False, False}, {window.ButtonSave_11.Enabled, window.ButtonSave_1973.Enabled, window.CheckBox13.Enabled})
                            window.CheckBox12.Checked = False
                            window.CheckBox13.Checked = True
                            ' CheckBox13 pairs with the open 1973 type, so only its save button
                            ' comes on.
                            Assert.Equal({False, True, False}, {window.ButtonSave_11.Enabled, window.ButtonSave_1973.Enabled, window.CheckBox12.Enabled})
                            ' Another file type needs its own open.
                            window.CheckBox1973.Checked = False
                            ' Unticking the file type also clears its DLC box and locks the
                            ' settings group, so the loaded data can no longer be edited.
                            Assert.Equal({False, False, False}, {window.CheckBox13.Checked, window.ButtonSave_1973.Enabled, window.GroupBoxSettings.Enabled})
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpenWithUnnamed32ListsEveryTeamAndTheRankings()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            ' Seed 7 makes ranking i equal (i + 7) Mod 256, so entry 0 is 7 and
                            ' the values wrap to 0 at i = 249.
                            Open(window, window.CheckBox11, MakeUnnamed("unnamed_32.bin", 1950, 7))
                            ' MakeEdit writes team records 0 to 268; only multiples of 3 get a
                            ' name, and the blank ones are listed as unnamed.
                            Assert.Equal(269, window.ListBoxTeams.Items.Count)
                            Assert.Equal({"Team 0", "unnamed", "unnamed", "Team 3"}, window.ListBoxTeams.Items.Cast(Of String).Take(4))
                            Assert.Equal("1950", window.TextBoxOffsetRangPOS.Text)
                            ' 79E is 1950 in hexadecimal: 7 * 256 + 9 * 16 + 14 = 1950.
                            Assert.Equal("79E", window.TextBoxOffsetRangPOSHEX.Text)
                            ' All 341 ranking entries are listed even though only 269 teams exist.
                            Assert.Equal(Enumerable.Range(0, 341).Select(Function(i) CByte((i + 7) Mod 256)), window.ListBoxRanking.Items.Cast(Of Byte))
                            ' Opening selects the first team, so the box shows its ranking, (0 +
                            ' 7) Mod 256 = 7.
                            Assert.Equal(0, window.ListBoxTeams.SelectedIndex)
                            Assert.Equal("7", window.TextBoxRanking.Text)
                            Assert.True(window.TextBoxRanking.Enabled AndAlso window.GroupBoxSettings.Enabled AndAlso window.ButtonAccept.Enabled)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpenWithUnnamed1973ReadsTheRankingsFrom1918()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            Open(window, window.CheckBox1973, MakeUnnamed("unnamed_1973.bin", 1918, 3))
                            Assert.Equal("1918", window.TextBoxOffsetRangPOS.Text)
                            Assert.Equal(341, window.ListBoxRanking.Items.Count)
                            ' Seed 3 puts (340 + 3) Mod 256 = 87 in the last entry, so this checks
                            ' that offset 1918 was used and all 341 entries were read.
                            Assert.Equal(CByte(343 Mod 256), window.ListBoxRanking.Items(340))
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAgainReplacesTheTempCopiesWithTheNewFile()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            Open(window, window.CheckBox11, MakeUnnamed("unnamed_32.bin", 1950, 1))
                            ' The second file reuses the name with seed 50, so entry 0 reads 50
                            ' only if the second open reread the file, and the team count stays
                            ' 269 rather than growing.
                            Open(window, window.CheckBox11, MakeUnnamed("unnamed_32.bin", 1950, 50))
                            Assert.Equal(CByte(50), window.ListBoxRanking.Items(0))
                            Assert.Equal(269, window.ListBoxTeams.Items.Count)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub CancellingAnOpenDialogLeavesNothingToEditOrSave()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            Open(window, window.CheckBox11, MakeUnnamed("unnamed_32.bin", 1950, 0))
                            window.CheckBox12.Checked = True
                            ' EDIT.bin is picked, then the second dialog is cancelled, so no
                            ' unnamed file is chosen this time.
                            Answer(MakeEdit(), Nothing)
                            window.OpenToolStripMenuItem.PerformClick()
                            window.ListBoxTeams.SelectedIndex = 3
                            ' Accept after the cancelled open must not turn saving or the settings
                            ' back on.
                            window.ButtonAccept.PerformClick()
                            Assert.Equal({False, False}, {window.ButtonSave_11.Enabled, window.GroupBoxSettings.Enabled})
                        End Using
                        Using window As New MLRanking
                            window.Show()
                            window.CheckBox11.Checked = True
                            ' Cancelling the first dialog leaves both lists empty.
                            Answer(Nothing, Nothing)
                            window.OpenToolStripMenuItem.PerformClick()
                            Assert.Equal({0, 0}, {window.ListBoxTeams.Items.Count, window.ListBoxRanking.Items.Count})
                            Assert.False(window.GroupBoxSettings.Enabled)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub SelectingATeamShowsItsRankingAndAcceptReplacesIt()
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            Open(window, window.CheckBox11, MakeUnnamed("unnamed_32.bin", 1950, 0))
                            window.ListBoxTeams.SelectedIndex = 3
                            ' With seed 0, team 3's ranking is 3.
                            Assert.Equal("3", window.TextBoxRanking.Text)
                            window.TextBoxRanking.Text = "99"
                            window.ButtonAccept.PerformClick()
                            ' Accept copies the box text into the selected team's slot of the
                            ' ranking list.
                            Assert.Equal("99", window.ListBoxRanking.Items(3))
                        End Using
                    End Sub)
    End Sub

    ''' <summary>
    ''' Changes team 3's ranking and, behind the form, entry 300 and 340, then saves with the DLC
    ''' box given and returns the saved file unpacked.
    ''' </summary>
    Private Shared Function SaveChanged(ByVal fileType As Func(Of MLRanking, CheckBox), ByVal dlc As Func(Of MLRanking, CheckBox),
                                        ByVal save As Func(Of MLRanking, Button), ByVal name As String, ByVal start As Int32) As Byte()
        Dim saved As Byte() = Nothing
        OnOwnThread(Sub()
                        Using window As New MLRanking
                            Dim picked As String = MakeUnnamed(name, start, 0)
                            Open(window, fileType(window), picked)
                            window.ListBoxTeams.SelectedIndex = 3
                            window.TextBoxRanking.Text = "99"
                            window.ButtonAccept.PerformClick()
                            ' Entries 300 and 340 have no team, so they are set directly in the
                            ' list; the two save tests use them to tell how far each save writes.
                            window.ListBoxRanking.Items(300) = "1"
                            window.ListBoxRanking.Items(340) = "2"
                            ' The DLC box is ticked only after the open, because its save button
                            ' is enabled only while its file type has a file open.
                            dlc(window).Checked = True
                            ' Answer("") dismisses the message the save shows, so PerformClick can
                            ' return.
                            Dim answered = Answer("")
                            save(window).PerformClick()
                            Assert.Equal("Done...", Assert.Single(answered).Text)
                            ' The save used up the temp copy, so saving again needs a new open.
                            Assert.False(save(window).Enabled)
                            ' The save writes back into the picked file in packed form, so it is
                            ' unpacked here with the same inflater the file was made with.
                            Using unpacked As New MemoryStream, input As New InflaterInputStream(File.OpenRead(picked))
                                input.CopyTo(unpacked)
                                saved = unpacked.ToArray
                            End Using
                        End Using
                    End Sub)
        ' Team 3's entry sits at start + 3 * 16, for example 1950 + 48 = 1998 for the 32 file.
        Assert.Equal(99, saved(start + 3 * 16))
        Return saved
    End Function

    <Fact>
    Public Sub SaveUnnamed32WritesEntriesUpTo268()
        Dim saved = SaveChanged(Function(w) w.CheckBox11, Function(w) w.CheckBox12, Function(w) w.ButtonSave_11, "unnamed_32.bin", 1950)
        ' Entries 300 and 340 keep their seed-0 values, 300 Mod 256 = 44 and 340 Mod 256 = 84, so
        ' the 32 save did not write the values set at those entries.
        Assert.Equal({CByte(300 Mod 256), CByte(340 Mod 256)}, {saved(1950 + 300 * 16), saved(1950 + 340 * 16)})
    End Sub

    <Fact>
    Public Sub SaveUnnamed1973WritesEntriesUpTo340()
        Dim saved = SaveChanged(Function(w) w.CheckBox1973, Function(w) w.CheckBox13, Function(w) w.ButtonSave_1973, "unnamed_1973.bin", 1918)
        ' Here the values set at 300 and 340 come back as bytes 1 and 2, so the 1973 save writes
        ' through the last entry.
        Assert.Equal({CByte(1), CByte(2)}, {saved(1918 + 300 * 16), saved(1918 + 340 * 16)})
    End Sub
End Class

