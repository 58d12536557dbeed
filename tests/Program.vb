Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts vcd2 once, as its own start does (My.MyApplication.Main), on a thread of its own in a
''' temporary working folder with its own data.xml and small media and picture files, and lets the
''' tests drive its controls on that thread.
''' </summary>
Public Module Program
    Public ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "vcd2-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly music As String = Path.Combine(folder, "music")
    Public ReadOnly pictures As String = Path.Combine(folder, "pictures")
    Public ReadOnly empty As String = Path.Combine(folder, "empty")
    Public ReadOnly mixed As String = Path.Combine(folder, "filters")
    Public ReadOnly errors As New List(Of Exception)
    Public f As vcd2.fmain
    ''' <summary>Screen point of the exit button at start, where a new vcd2 window puts it too.</summary>
    Public exitpoint As Point

    Public Sub start()
        If f IsNot Nothing Then Exit Sub
        Directory.CreateDirectory(music)
        Directory.CreateDirectory(pictures)
        Directory.CreateDirectory(empty)
        Directory.CreateDirectory(mixed)
        For Each name In {"1.dat", "2.Mp3", "3.AVI", "4.wma", "5.mp4", "6.WMV", "7.mpg", "8.txt", "9.jpg", "10.BMP", "11.png"}
            File.WriteAllBytes(Path.Combine(mixed, name), {0})
        Next
        ' The stand-in player takes 16,000 bytes as a second: a.mp3 lasts 0.1 s, b.MP3 10 s.
        For Each mediafile In {"a.mp3:1600", "b.MP3:160000", "c.avi:16000", "d.mp4:16000", "e.txt:16000"}
            File.WriteAllBytes(Path.Combine(music, mediafile.Split(":"c)(0)), New Byte(CInt(mediafile.Split(":"c)(1)) - 1) {})
        Next
        Using tall As New Bitmap(30, 60)
            tall.Save(Path.Combine(pictures, "p1.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Using wide As New Bitmap(60, 30)
            wide.Save(Path.Combine(pictures, "p2.BMP"), Imaging.ImageFormat.Bmp)
        End Using
        File.WriteAllText(Path.Combine(folder, "data.xml"), "<NewDataSet><album><albumname>Jazz</albumname><mediapath>" & music &
            "</mediapath><picturepath>" & pictures & "</picturepath></album><album><albumname>Rock</albumname><mediapath>" & empty &
            "</mediapath><picturepath /></album></NewDataSet>")
        ' The site link goes to xdg-open, here a script that writes down what it was given.
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & folder & "/opened""" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(folder, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Directory.SetCurrentDirectory(folder)

        Dim program As New Thread(Sub()
                                      AddHandler Application.ThreadException, Sub(s, e) errors.Add(e.Exception)
                                      vcd2.My.MyApplication.Main(New String() {})
                                  End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        Dim until As Date = Now.AddSeconds(30)
        While f Is Nothing AndAlso Now < until
            Thread.Sleep(50)
            f = Application.OpenForms.OfType(Of vcd2.fmain).FirstOrDefault()
        End While
        wait(Function() f.Visible AndAlso album.Listboxpic2.Controls.Count > 0)
        exitpoint = ui(Function() f.Picturebutton1.PointToScreen(New Point(f.Picturebutton1.Width \ 2, f.Picturebutton1.Height \ 2)))
    End Sub

    Public ReadOnly Property album As vcd2.album
        Get
            Return f.Album_thumuc1.Album1
        End Get
    End Property

    Public ReadOnly Property tree As vcd2.directorytree
        Get
            Return f.Album_thumuc1.Directorytree1
        End Get
    End Property

    Public ReadOnly Property player As AxWMPLib.AxWindowsMediaPlayer
        Get
            Return f.Manhinh.player
        End Get
    End Property

    ''' <summary>Runs on the program's thread; what it threw there fails the test.</summary>
    Public Function ui(Of T)(work As Func(Of T)) As T
        Dim result As IAsyncResult = f.BeginInvoke(work)
        If Not result.AsyncWaitHandle.WaitOne(20000) Then Throw New TimeoutException("the program did not answer")
        Dim value As T = f.EndInvoke(result)
        If errors.Count > 0 Then
            Dim e As Exception = errors(0)
            errors.Clear()
            Throw New Exception("the program threw", e)
        End If
        Return value
    End Function

    Public Sub ui(work As Action)
        ui(Function()
               work()
               Return True
           End Function)
    End Sub

    Public Sub wait(condition As Func(Of Boolean), Optional seconds As Double = 5)
        Dim until As Date = Now.AddSeconds(seconds)
        While Not ui(condition)
            If Now > until Then Throw New TimeoutException("still waiting")
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Raises the control's (or timer's) event as a user's action does.</summary>
    Public Sub raise(target As Object, name As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Public Sub click(target As Control)
        raise(target, "Click")
    End Sub

    Public Function mouse(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    Public Sub doubleclick(list As ListBox, item As String)
        list.SelectedItem = item
        raise(list, "MouseDoubleClick", mouse(5, 5))
    End Sub

    ''' <summary>
    ''' Answers the next dialog whose type is named so (taoalbum, MessageBoxForm, DialogForm) from
    ''' inside its modal loop.
    ''' </summary>
    Public Sub answer(typename As String, reply As Action(Of Form))
        Dim poll As New Thread(Sub()
                                   Dim until As Date = Now.AddSeconds(20)
                                   While Now < until
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If dialog.GetType().Name = typename AndAlso dialog.Visible Then
                                               dialog.Invoke(Sub() reply(dialog))
                                               Exit Sub
                                           End If
                                       Next
                                       Thread.Sleep(20)
                                   End While
                               End Sub)
        poll.IsBackground = True
        poll.Start()
    End Sub

    Public Function messagetext(box As Form) As String
        Return box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
    End Function

    ''' <summary>Answers the next message box with the given result and gives back its text.</summary>
    Public Function message(result As DialogResult) As Func(Of String)
        Dim text As String = Nothing
        answer("MessageBoxForm", Sub(box)
                                     text = messagetext(box)
                                     box.DialogResult = result
                                 End Sub)
        Return Function() text
    End Function

    Public Function row(name As String) As vcd2.itembutton
        Return album.Listboxpic2.Controls.OfType(Of vcd2.itembutton).FirstOrDefault(Function(r) r.albumname = name)
    End Function

    Public Function items(list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    ''' <summary>Expands the folder tree down to dir and gives back its node.</summary>
    Public Function node(dir As String) As TreeNode
        Dim found As TreeNode = tree.Treefiles.Nodes(0)
        For Each part In dir.Split("/"c).Where(Function(p) p <> "")
            found.Expand()
            found = found.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = part)
        Next
        Return found
    End Function

    Public Sub showtree(dir As String)
        ui(Sub()
               click(album.Picturebutton3)
               tree.Treefiles.SelectedNode = node(dir)
           End Sub)
    End Sub

    ''' <summary>Adds an album as the program's own code does, and reads the list again.</summary>
    Public Sub addalbum(name As String)
        ui(Sub()
               vcd2.data.thisdataset.Tables("album").Rows.Add(name, music, Nothing, "")
               vcd2.data.ghidulieu()
               album.docdanhsach_album()
           End Sub)
    End Sub

    Public Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Public Declare Function XKeysymToKeycode Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    Public Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Public Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal keycode As Integer, ByVal down As Boolean, ByVal delay As IntPtr) As Integer
    Public Declare Function XTestFakeMotionEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As IntPtr) As Integer
    Public Declare Function XTestFakeButtonEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal button As Integer, ByVal down As Boolean, ByVal delay As IntPtr) As Integer
    Private x11 As IntPtr

    Private Function display() As IntPtr
        If x11 = IntPtr.Zero Then x11 = XOpenDisplay(IntPtr.Zero)
        Return x11
    End Function

    ''' <summary>
    ''' Holds a key down on the X server until the program has seen it, and then for held milliseconds
    ''' more, over which what it saw must stand; then lets it go.
    ''' </summary>
    Public Sub key(keysym As Integer, seen As Func(Of Boolean), Optional held As Integer = 0)
        Dim code As Integer = XKeysymToKeycode(display(), New IntPtr(keysym))
        XTestFakeKeyEvent(display(), code, True, IntPtr.Zero)
        XFlush(display())
        Try
            wait(seen)
            Dim until As Date = Now.AddMilliseconds(held)
            While Now < until
                Assert.True(ui(seen))
                Thread.Sleep(20)
            End While
        Finally
            XTestFakeKeyEvent(display(), code, False, IntPtr.Zero)
            XFlush(display())
            ' The program polls keys: its next poll finds this one up.
            Thread.Sleep(200)
        End Try
    End Sub

    Public Sub pointer(at As Point)
        XTestFakeMotionEvent(display(), -1, at.X, at.Y, IntPtr.Zero)
        XFlush(display())
        Thread.Sleep(100)
    End Sub

    Public Sub pointerclick(at As Point)
        pointer(at)
        XTestFakeButtonEvent(display(), 1, True, IntPtr.Zero)
        XTestFakeButtonEvent(display(), 1, False, IntPtr.Zero)
        XFlush(display())
    End Sub

    Public Sub waitfile(name As String)
        Dim until As Date = Now.AddSeconds(20)
        While Not File.Exists(name) AndAlso Now < until
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>
    ''' Starts vcd2.exe as a process in a new, empty working folder, waits for the data.xml it writes
    ''' at load, hands it on and ends it if it is still running.
    ''' </summary>
    Public Sub launch(workfolder As String, use As Action(Of Process))
        Directory.CreateDirectory(workfolder)
        Dim start As New ProcessStartInfo("mono", """" & GetType(vcd2.fmain).Assembly.Location & """")
        start.WorkingDirectory = workfolder
        start.UseShellExecute = False
        Using started As Process = Process.Start(start)
            Try
                waitfile(Path.Combine(workfolder, "data.xml"))
                use(started)
            Finally
                If Not started.HasExited Then started.Kill()
            End Try
        End Using
    End Sub
End Module
