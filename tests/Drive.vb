''' <summary>
''' Drives the program as a person would, each run on a thread of its own, and makes its files.
''' </summary>
Module Drive
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "mlranking-tests")

    ''' <summary>
    ''' Runs body on a new thread with its own message queue, and rethrows what it threw.
    ''' </summary>
    Public Sub OnOwnThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs in turn: a path goes into the open-file dialog's name
    ''' box, then Open or OK is pressed ("" presses only, Nothing presses Cancel). Returns the
    ''' dialogs answered.
    ''' </summary>
    Public Function Answer(ByVal ParamArray answers As String()) As List(Of Form)
        Dim pending As New Queue(Of String)(answers)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If pending.Count = 0 OrElse Not dialog.Modal OrElse answered.Contains(dialog) Then Continue For
                                       answered.Add(dialog)
                                       Dim text As String = pending.Dequeue
                                       If text <> "" Then Find(Of ComboBox)(dialog, Function(c) c.Focused).Text = text
                                       Find(Of Button)(dialog, Function(b) If(text Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "OK")).PerformClick()
                                   Next
                                   If pending.Count = 0 Then timer.Dispose()
                               End Sub
        timer.Start()
        Return answered
    End Function

    Private Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T AndAlso match(CType(child, T)) Then Return CType(child, T)
            Dim inner As T = Find(child, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' An EDIT.bin whose team record i is named "Team i" where i is a multiple of 3, else blank.
    ''' </summary>
    Public Function MakeEdit() As String
        Dim data(4161721) As Byte
        For i As Int32 = 0 To 268 Step 3
            Dim name As Byte() = System.Text.Encoding.UTF8.GetBytes("Team " & i)
            Array.Copy(name, 0, data, 3975036 + i * 694, name.Length)
        Next
        Return Write("EDIT.bin", data)
    End Function

    ''' <summary>
    ''' A packed unnamed file: bytes 20..22 are 16, 2, 0, and ranking i is (i + seed) Mod 256 at
    ''' start + 16 * i.
    ''' </summary>
    Public Function MakeUnnamed(ByVal name As String, ByVal start As Int32, ByVal seed As Int32) As String
        Dim data(start + 16 * 341) As Byte
        data(20) = 16 : data(21) = 2
        For i As Int32 = 0 To 340
            data(start + 16 * i) = CByte((i + seed) Mod 256)
        Next
        Dim packed As New MemoryStream
        Using pack As New DeflaterOutputStream(packed)
            pack.Write(data, 0, data.Length)
        End Using
        Return Write(name, packed.ToArray)
    End Function

    Private Function Write(ByVal name As String, ByVal data As Byte()) As String
        Directory.CreateDirectory(Folder)
        Dim file As String = Path.Combine(Folder, name)
        System.IO.File.WriteAllBytes(file, data)
        Return file
    End Function

    ''' <summary>
    ''' Shows the main window, ticks the file-type box and opens EDIT.bin and the unnamed file.
    ''' </summary>
    Public Sub Open(ByVal window As MLRanking, ByVal fileType As CheckBox, ByVal unnamed As String)
        window.Show()
        fileType.Checked = True
        Answer(MakeEdit(), unnamed)
        window.OpenToolStripMenuItem.PerformClick()
    End Sub
End Module
