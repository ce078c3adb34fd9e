' Windows form that edits a list of one-byte ranking values stored in a compressed binary file.
' Open first reads EDIT.bin, cuts 269 fixed 694-byte blocks starting at offset 3975036 and lists
' the name read from each block. Then, depending on which file-type checkbox is checked, it copies
' unnamed_32.bin or unnamed_1973.bin into the temp folder, decompresses it with an external tool,
' and reads 341 bytes spaced 16 bytes apart from an offset taken from that file's header. Team
' index and ranking index are kept in step, so picking a team shows its ranking in the textbox,
' and Accept writes the edited text back into the ranking list. Save writes the list into the
' decompressed temp copy, recompresses it and replaces the chosen file, after which another open
' is needed before the next save.
Imports PESLib
Imports System
Imports System.IO
Imports System.Threading


Public Class MLRanking
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Long)

    ''' <summary>
    ''' Per-player record type; in the code shown here the open handler creates one per EDIT.bin
    ''' block and fills in only name.
    ''' </summary>
    Public Class ListOfPlayers
        Public id As Int32
        Public commentary As Int32
        Public spacing As Int32
        Public age As Int32
        Public nationality As Int32
        Public name As String
        Public shirtname As String
        Public injury As String
        Public strongerfoot As String
        Public weight As Int32
        Public height As Int32

        Public acceleration As Int32
        Public aggression As Int32
        Public agility As Int32
        Public attack As Int32
        Public body As Int32
        Public condition As Int32
        Public defence As Int32
        Public dribleacc As Int32
        Public driblespeed As Int32
        Public fkacc As Int32
        Public gkskill As Int32
        Public header As Int32
        Public jump As Int32
        Public longpassacc As Int32
        Public longpassspeed As Int32
        Public mentality As Int32
        Public response As Int32
        Public shotacc As Int32
        Public shottech As Int32
        Public shortpassacc As Int32
        Public shortpassspd As Int32
        Public shotpower As Int32
        Public stamina As Int32
        Public swerve As Int32
        Public teamwork As Int32
        Public technique As Int32
        Public topspeed As Int32
        Public weakfootacc As Int32
        Public weakfootfreq As Int32

        Public GK As Boolean
        Public SW As Boolean
        Public CB As Boolean
        Public SB As Boolean
        Public WB As Boolean
        Public DM As Boolean
        Public CM As Boolean
        Public SM As Boolean
        Public AM As Boolean
        Public WF As Boolean
        Public SS As Boolean
        Public CF As Boolean

        Public favoriteside As String
        Public registered As String


        Public dribling As Boolean
        Public tacticdrible As Boolean
        Public positioning As Boolean
        Public reaction As Boolean
        Public playmaking As Boolean
        Public passing As Boolean
        Public scoring As Boolean
        Public oneononescoring As Boolean
        Public postplayer As Boolean
        Public lines As Boolean
        Public midleshoot As Boolean
        Public side As Boolean
        Public centre As Boolean
        Public penalties As Boolean
        Public onetouchpass As Boolean
        Public outside As Boolean
        Public marking As Boolean
        Public sliding As Boolean
        Public covering As Boolean
        Public dlinecontrol As Boolean
        Public penaltystop As Boolean
        Public oneononestop As Boolean
        Public longthrow As Boolean
        Public quickturn As Boolean
        Public marsaille As Boolean
        Public oneFooted As Boolean
        Public elastico As Boolean
        Public crossover As Boolean
        Public quickDribble As Boolean
        Public scooping As Boolean
        Public superSub As Boolean
        Public specialCurling As Boolean
        Public p01 As Boolean
        Public p02 As Boolean
        Public p03 As Boolean
        Public p04 As Boolean
        Public p05 As Boolean
        Public p06 As Boolean
        Public p07 As Boolean
        Public p08 As Boolean
        Public p09 As Boolean
        Public p10 As Boolean
        Public p11 As Boolean
        Public p12 As Boolean
        Public p13 As Boolean
        Public p14 As Boolean
        Public p15 As Boolean
        Public p16 As Boolean
        Public p17 As Boolean
        Public p18 As Boolean
        Public p19 As Boolean
        Public p20 As Boolean
        Public p21 As Boolean

        Public dkstyle As Int32
        Public dribblestyle As Int32
        Public fkstyle As Int32

        Public goalceleb1 As Int32
        Public goalceleb2 As Int32

        Public pkstyle As Int32

        Public club As String
        Public LeagueName As String

        Public OChant As Int32
        Public BallName As String
        Public BootName As String


    End Class

    ''' <summary>
    ''' Formats as uppercase hex with no prefix or padding, for example 1950 becomes "79E"; a
    ''' negative value gives its 32-bit two's-complement form, so -1 becomes "FFFFFFFF".
    ''' </summary>
    Public Function Decimal2Hex(ByVal Dec As Int32) As String

        Return Dec.ToString("X")
    End Function

    Private Pfad As String
    Public SinglePlayer, SinglePlayer2 As Byte()
    Public playerArray2, Face, playerArray, playerArray1, Verein, Verein1, Teams, Spieler As Byte()
    Public Leagues, Balls, Boots, Chants As Byte()
    Public SinglePlayer1 As Byte()
    Public Shared ByteLöschen As Byte()
    Public Leaguearray As Byte()
    Public Shared kompletniOF, kompletniOF1 As Byte()
    Public Shared Sound As Byte()
    Private _ListOfLeagues As New List(Of ListOfPlayers)

    ''' <summary>
    ''' Filled by the open handler with one entry per EDIT.bin block, in the same order as
    ''' ListBoxTeams.
    ''' </summary>
    Private _ListOfPlayers As New List(Of ListOfPlayers)

    Private _ListOfPES6CSVPlayers As New List(Of ListOfPlayers)

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Application.Exit closes every open form, not only this one.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' EDIT.bin is always read first; the ranking file for the checked file type is read second,
    ''' and a cancel at either dialog leaves the handler early.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim open As New OpenFileDialog

        open.Filter = "Bin-File (EDIT.bin)|EDIT.bin"
        open.FileName = "EDIT.bin"
        open.Title = "Datei Öffnen"
        If open.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Both lists are emptied so that a repeated open starts from index 0 again and team i
            ' still lines up with ranking i.
            ListBoxRanking.Items.Clear()
            ListBoxTeams.Items.Clear()
            textboxPfad_PES2010_OF.Text = open.FileName
            playerArray = File.ReadAllBytes(textboxPfad_PES2010_OF.Text)
            Dim i As Int32
            ' Reads 269 blocks (i from 0 to 268). Block i starts at 3975036 + 694 * i, so the last
            ' block starts at 4161028 and ends at 4161722, and a shorter EDIT.bin makes BlockCopy
            ' throw.
            For i = 0 To 268
                ' New Byte(694) has an upper bound of 694, so the array holds 695 bytes; BlockCopy
                ' fills only the first 694, and the last byte stays zero.
                Verein = New Byte(694) {}

                System.Buffer.BlockCopy(playerArray, 3975036 + i * 694, Verein, 0, 694)

                Dim Team As New PESLib.Player.Player(Verein)

                Dim Name As New PESLib.Player.PlayerName(Team)

                ' An empty name is shown as "unnamed" in the list, but the stored record keeps the
                ' empty string.
                If Name.Name = "" Then
                    ListBoxTeams.Items.Add("unnamed")
                Else
                    ListBoxTeams.Items.Add(Name.Name)

                End If
                Dim getData As New ListOfPlayers
                getData.name = Name.Name
                _ListOfPlayers.Add(getData)

            Next
        Else
            Exit Sub
        End If


        '################################unnamed_32################################################################

        If CheckBox11.Checked = True Then

            ' This runs only after EDIT.bin has loaded; the two file-type checkboxes lock each
            ' other out, so only one of this block and the unnamed_1973 block runs.
            Dim open2 As New OpenFileDialog

            open2.Filter = "Bin-File (unnamed_32.bin)|unnamed_32.bin"
            open2.FileName = "unnamed_32.bin"
            open2.Title = "Datei Öffnen"
            If open2.ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBoxPfad_11.Text = open2.FileName

                ' Earlier temp copies are cleared so that CopyFile, which does not overwrite, can
                ' succeed; the .unzlib file is deleted only when the .bin copy also existed.
                If My.Computer.FileSystem.FileExists(Application.StartupPath & "/temp/unnamed_32.bin") = True Then
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_32.bin")

                    If My.Computer.FileSystem.FileExists(Application.StartupPath & "/temp/unnamed_32.bin.unzlib") = True Then
                        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_32.bin.unzlib")
                    End If
                End If
                My.Computer.FileSystem.CopyFile(TextBoxPfad_11.Text, Application.StartupPath & "/temp/unnamed_32.bin")

                ' Runs the external tool in the temp folder with -d, which produces
                ' unnamed_32.bin.unzlib that is opened below. WaitForExit makes sure that file is
                ' complete before it is read.
                Dim myprocess As New Process()
                myprocess.StartInfo.WorkingDirectory = Application.StartupPath & "/temp/"
                myprocess.StartInfo.FileName = "zlibtool.exe"
                myprocess.StartInfo.Arguments = "unnamed_32.bin -d"
                myprocess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                myprocess.Start()
                myprocess.WaitForExit()
                myprocess.Close()

                '################################################################################################################################################################
                Dim unnamed_32 As New BinaryReader(File.Open(Application.StartupPath & "/temp/unnamed_32.bin.unzlib", FileMode.Open))

                ' The bytes at positions 20, 21 and 22 form a little-endian 24-bit value. The
                ' ranking table starts 1422 bytes after it: bytes 16, 2 and 0 give 16 + 512 + 0 =
                ' 528, and the base is then 1950 (hex 79E).
                unnamed_32.BaseStream.Position = 20
                TextBoxOffset14.Text = unnamed_32.ReadByte


                unnamed_32.BaseStream.Position = 21
                TextBoxOffset15.Text = unnamed_32.ReadByte

                unnamed_32.BaseStream.Position = 22
                TextBoxOffset16.Text = unnamed_32.ReadByte
                ' The textboxes hold strings, and VB's implicit conversion turns them into numbers
                ' for this sum. TextBoxOffsetRangPOS is the only place the base offset is kept,
                ' and the save handler reads it back from there.
                TextBoxOffsetRangPOS.Text = (TextBoxOffset14.Text + 256 * TextBoxOffset15.Text + 65536 * TextBoxOffset16.Text) + 1422
                TextBoxOffsetRangPOSHEX.Text = Decimal2Hex(TextBoxOffsetRangPOS.Text)

                Dim i As Int32
                ' Reads 341 entries, one byte from the start of each 16-byte record. With base
                ' 1950, entry 340 is at 1950 + 5440 = 7390. Items are added as Byte values.
                For i = 0 To 340

                    unnamed_32.BaseStream.Position = TextBoxOffsetRangPOS.Text + (i * 16)

                    ListBoxRanking.Items.Add(unnamed_32.ReadByte)

                Next
                ' The reader is closed so that the save handler can reopen the same .unzlib file
                ' for writing.
                unnamed_32.Close()

            Else
                ' Cancelling here leaves the team list filled but the ranking list empty, and
                ' locks the settings and their DLC checkbox again.
                GroupBoxSettings.Enabled = False
                CheckBox12.Checked = False
                Exit Sub
            End If

        End If


        '################################unnamed_1973################################################################

        If CheckBox1973.Checked = True Then

            ' Same sequence as the unnamed_32 block, but for unnamed_1973.bin, with its own path
            ' textbox and DLC checkbox.
            Dim open3 As New OpenFileDialog

            open3.Filter = "Bin-File (unnamed_1973.bin)|unnamed_1973.bin"
            open3.FileName = "unnamed_1973.bin"
            open3.Title = "Datei Öffnen"
            If open3.ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBoxPfad_1973.Text = open3.FileName


                If My.Computer.FileSystem.FileExists(Application.StartupPath & "/temp/unnamed_1973.bin") = True Then
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_1973.bin")

                    If My.Computer.FileSystem.FileExists(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib") = True Then
                        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib")
                    End If
                End If
                My.Computer.FileSystem.CopyFile(TextBoxPfad_1973.Text, Application.StartupPath & "/temp/unnamed_1973.bin")

                Dim myprocess As New Process()
                myprocess.StartInfo.WorkingDirectory = Application.StartupPath & "/temp/"
                myprocess.StartInfo.FileName = "zlibtool.exe"
                myprocess.StartInfo.Arguments = "unnamed_1973.bin -d"
                myprocess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                myprocess.Start()
                myprocess.WaitForExit()
                myprocess.Close()

                '################################################################################################################################################################
                Dim unnamed_1973 As New BinaryReader(File.Open(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib", FileMode.Open))

                unnamed_1973.BaseStream.Position = 20
                TextBoxOffset14.Text = unnamed_1973.ReadByte


                unnamed_1973.BaseStream.Position = 21
                TextBoxOffset15.Text = unnamed_1973.ReadByte

                unnamed_1973.BaseStream.Position = 22
                TextBoxOffset16.Text = unnamed_1973.ReadByte
                ' For this file the table starts 1390 bytes after the 24-bit header value, 32
                ' fewer than for unnamed_32. With bytes 16, 2 and 0 the base is 528 + 1390 = 1918.
                TextBoxOffsetRangPOS.Text = (TextBoxOffset14.Text + 256 * TextBoxOffset15.Text + 65536 * TextBoxOffset16.Text) + 1390
                TextBoxOffsetRangPOSHEX.Text = Decimal2Hex(TextBoxOffsetRangPOS.Text)

                Dim i As Int32
                For i = 0 To 340

                    unnamed_1973.BaseStream.Position = TextBoxOffsetRangPOS.Text + (i * 16)

                    ListBoxRanking.Items.Add(unnamed_1973.ReadByte)

                Next
                unnamed_1973.Close()

            Else
                GroupBoxSettings.Enabled = False
                CheckBox13.Checked = False
                Exit Sub
            End If

        End If
        ' Editing is unlocked only after both files have loaded. Selecting team 0 passes through
        ' ListBoxTeams_SelectedIndexChanged to select ranking 0, which fills TextBoxRanking.
        TextBoxRanking.Enabled = True
        GroupBoxSettings.Enabled = True
        ' A cancelled dialog has left the handler above, so both lists are filled here.
        ListBoxTeams.SelectedIndex = 0
        ButtonAccept.Enabled = True

        TextBoxRanking.BackColor = Color.Yellow
    End Sub

    Private Sub ListBoxTeams_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxTeams.SelectedIndexChanged
        ' Team index i is taken to match ranking entry i. A team past the ranking list, as after a
        ' cancelled ranking dialog, selects no ranking.
        If ListBoxTeams.SelectedIndex < ListBoxRanking.Items.Count Then ListBoxRanking.SelectedIndex = ListBoxTeams.SelectedIndex
    End Sub

    Private Sub ListBoxRanking_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxRanking.SelectedIndexChanged
        ' Items are Byte values, or strings after Accept. VB converts either one to text, and a
        ' cleared selection gives Nothing, which shows as an empty textbox.
        TextBoxRanking.Text = ListBoxRanking.SelectedItem

    End Sub

    ''' <summary>
    ''' Starting state: nothing can be opened, edited or saved until a file-type checkbox is checked
    ''' and a load completes.
    ''' </summary>
    Private Sub MLRanking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonSave_11.Enabled = False
        ButtonSave_1973.Enabled = False
        GroupBoxSettings.Enabled = False
        OpenToolStripMenuItem.Enabled = False
        TextBoxRanking.Enabled = False
        ButtonAccept.Enabled = False

    End Sub


    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' Only one save file type can be chosen at a time, and Open is available only while one is
        ' checked. Clearing one locks Settings and clears its DLC box until the next open.
        If CheckBox11.Checked = True Then
            CheckBox1973.Enabled = False
            OpenToolStripMenuItem.Enabled = True

        ElseIf CheckBox11.Checked = False Then
            CheckBox1973.Enabled = True
            OpenToolStripMenuItem.Enabled = False
            GroupBoxSettings.Enabled = False
            CheckBox12.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBox11 for the unnamed_1973 file type, and clears CheckBox13 instead of
    ''' CheckBox12 when unchecked.
    ''' </summary>
    Private Sub CheckBox1973_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1973.CheckedChanged
        If CheckBox1973.Checked = True Then
            CheckBox11.Enabled = False
            OpenToolStripMenuItem.Enabled = True

        ElseIf CheckBox1973.Checked = False Then
            CheckBox11.Enabled = True
            OpenToolStripMenuItem.Enabled = False
            GroupBoxSettings.Enabled = False
            CheckBox13.Checked = False

        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        about.ShowDialog()
    End Sub

    Private Sub PesonlinedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click
        Process.Start("http://www.pes-online.de/board/")
    End Sub

    Private Sub ModdingwaycomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click
        Process.Start("http://www.moddingway.com")
    End Sub

    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click
        ' Opens the readme with the program associated with .txt files; Process.Start throws if
        ' the file is not found.
        Process.Start(Application.StartupPath & "\docs\Readme.txt")
    End Sub

    Private Sub ButtonSave_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave_11.Click
        ' Writes into the decompressed temp copy left by the open handler. FileMode.Open keeps the
        ' rest of its bytes and changes only the ranking bytes written below.
        Using unnamed_32 As New BinaryWriter(File.Open(Application.StartupPath & "/temp/unnamed_32.bin.unzlib", FileMode.Open))
            Dim i As Int32
            Dim a As Int32
            ' Visits entries 0 to 268. SetSelected on the list selects entry i, which also
            ' refreshes TextBoxRanking through its SelectedIndexChanged handler.
            For i = 0 To 268
                ListBoxRanking.SetSelected(i, True)
                ' The inner loop runs once, with a equal to i. Each byte goes to base + 16 * a, so
                ' with base 1950 entry 5 is written at 2030.
                For a = ListBoxRanking.SelectedIndex To ListBoxRanking.SelectedIndex
                    unnamed_32.BaseStream.Position = TextBoxOffsetRangPOS.Text + (a * 16)
                    ' ListBoxRanking.Text is the selected item's text. CByte throws an
                    ' OverflowException for values outside 0 to 255 and an InvalidCastException
                    ' for text that is not numeric.
                    unnamed_32.Write(CByte(ListBoxRanking.Text))
                Next
            Next

        End Using

        ' Without -d the tool compresses the .unzlib file, and its output is the .unzlib.zlib file
        ' that is renamed below.
        Dim myprocess As New Process()
        myprocess.StartInfo.WorkingDirectory = Application.StartupPath & "/temp/"
        myprocess.StartInfo.FileName = "zlibtool.exe"
        myprocess.StartInfo.Arguments = "unnamed_32.bin.unzlib"
        myprocess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        myprocess.Start()
        myprocess.WaitForExit()
        myprocess.Close()

        ' Both temp inputs are removed first so that the rename can use the name unnamed_32.bin.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_32.bin")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_32.bin.unzlib")
        My.Computer.FileSystem.RenameFile(Application.StartupPath & "/temp/unnamed_32.bin.unzlib.zlib", "unnamed_32.bin")
        ' MoveFile does not overwrite an existing file, so the original at the chosen path is
        ' deleted before the new file is moved into its place.
        My.Computer.FileSystem.DeleteFile(TextBoxPfad_11.Text)
        My.Computer.FileSystem.MoveFile(Application.StartupPath & "/temp/unnamed_32.bin", TextBoxPfad_11.Text)
        ' The temp copy is used up, so a further save needs a new open.
        GroupBoxSettings.Enabled = False
        CheckBox12.Checked = False
        MessageBox.Show("Rankings ready :-)", "Done...", MessageBoxButtons.OK)
    End Sub

    Private Sub ButtonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccept.Click
        ' The guard skips the edit when nothing is selected. The item is replaced with the textbox
        ' string, and it is only converted to a byte when the list is saved.
        If ListBoxRanking.SelectedIndex >= 0 Then ListBoxRanking.Items.Item(ListBoxRanking.SelectedIndex) = TextBoxRanking.Text
    End Sub

    Private Sub ButtonSave_1973_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave_1973.Click
        ' Same write, recompress and replace sequence as ButtonSave_11, but covering all 341
        ' entries (0 to 340), the same number that were read at open.
        Using unnamed_1973 As New BinaryWriter(File.Open(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib", FileMode.Open))
            Dim i As Int32
            Dim a As Int32
            For i = 0 To 340
                ListBoxRanking.SetSelected(i, True)
                For a = ListBoxRanking.SelectedIndex To ListBoxRanking.SelectedIndex
                    unnamed_1973.BaseStream.Position = TextBoxOffsetRangPOS.Text + (a * 16)
                    unnamed_1973.Write(CByte(ListBoxRanking.Text))
                Next
            Next

        End Using

        Dim myprocess As New Process()
        myprocess.StartInfo.WorkingDirectory = Application.StartupPath & "/temp/"
        myprocess.StartInfo.FileName = "zlibtool.exe"
        myprocess.StartInfo.Arguments = "unnamed_1973.bin.unzlib"
        myprocess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        myprocess.Start()
        myprocess.WaitForExit()
        myprocess.Close()

        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_1973.bin")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib")
        ' The tool's output, unnamed_1973.bin.unzlib.zlib, takes the plain file name before it
        ' replaces the original.
        My.Computer.FileSystem.RenameFile(Application.StartupPath & "/temp/unnamed_1973.bin.unzlib.zlib", "unnamed_1973.bin")
        My.Computer.FileSystem.DeleteFile(TextBoxPfad_1973.Text)
        My.Computer.FileSystem.MoveFile(Application.StartupPath & "/temp/unnamed_1973.bin", TextBoxPfad_1973.Text)
        GroupBoxSettings.Enabled = False
        CheckBox13.Checked = False
        MessageBox.Show("Rankings ready :-)", "Done...", MessageBoxButtons.OK)
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        ' Each DLC checkbox enables its own save button, only while its file type is checked and
        ' opened, and locks out the other checkbox. Clearing it disables both buttons.
        If CheckBox12.Checked = True Then
            ' The save button is enabled only when this file type is checked and a load has
            ' enabled the settings, so checking the DLC box before an open leaves it disabled.
            ButtonSave_11.Enabled = CheckBox11.Checked And GroupBoxSettings.Enabled
            ButtonSave_1973.Enabled = False
            CheckBox13.Enabled = False

        ElseIf CheckBox12.Checked = False Then
            ButtonSave_11.Enabled = False
            ButtonSave_1973.Enabled = False
            CheckBox13.Enabled = True

        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            ButtonSave_11.Enabled = False
            ' Mirror of CheckBox12 for unnamed_1973: Save_1973 follows this file type and the
            ' settings state, and CheckBox12 is locked out while this box is checked.
            ButtonSave_1973.Enabled = CheckBox1973.Checked And GroupBoxSettings.Enabled
            CheckBox12.Enabled = False

        ElseIf CheckBox13.Checked = False Then
            ButtonSave_1973.Enabled = False
            ButtonSave_11.Enabled = False
            CheckBox12.Enabled = True

        End If
    End Sub

    Private Sub PescornernetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PescornernetToolStripMenuItem.Click
        Process.Start("http://pescorner.net")
    End Sub


End Class
