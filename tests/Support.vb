Imports System.IO
Imports Gold_RemindBoard.My

''' <summary>The files that the programs read beside them, written afresh for each test.</summary>
Public Module Data
    ' Making the program's My.Application sets the principal that My.User.Name reads, as at its start.
    Public ReadOnly Folder As String = MyProject.Application.Info.DirectoryPath
    Public ReadOnly UserFolder As String = Path.Combine(Folder, MyProject.User.Name.Replace("\"c, "/"c))

    Public Sub Reset()
        Assert.That(UserFolder, Iz.Not.EqualTo(Folder).And.StartsWith(Folder))
        File.Delete(Path.Combine(Folder, "set.ini"))
        If Directory.Exists(UserFolder) Then Directory.Delete(UserFolder, True)
        Directory.CreateDirectory(UserFolder)
        File.WriteAllText(Path.Combine(UserFolder, "data.ini"), "")
    End Sub

    Public Sub SetIni(ByVal text As String)
        File.WriteAllText(Path.Combine(Folder, "set.ini"), text)
    End Sub

    Public Sub Reminders(ByVal text As String)
        File.WriteAllText(Path.Combine(UserFolder, "data.ini"), text)
    End Sub

    Public Sub Names(ByVal text As String)
        File.WriteAllText(Path.Combine(UserFolder, "dataS.ini"), text)
    End Sub

    Public Function Ini(ByVal name As String) As Gold_RemindBoard.workIni.IniReader
        Return New Gold_RemindBoard.workIni.IniReader(If(name = "set.ini", Path.Combine(Folder, name), Path.Combine(UserFolder, name)))
    End Function

    ''' <summary>A date as the program writes it, e.g. "24.12.2012".</summary>
    Public Function Den(ByVal offset As Integer) As String
        Return Today.AddDays(offset).ToShortDateString()
    End Function
End Module

''' <summary>
''' Answers the modal windows that the programs open, as a user would: each queued answer clicks a
''' button of that text, or acts on the window. A message box that nobody expects is noted and
''' closed, so that a test fails instead of hanging.
''' </summary>
Public Module Dialogs
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of Func(Of Form, Boolean))
    Private WithEvents watcher As New Timer With {.Interval = 40}
    Private ReadOnly firstSeen As New Dictionary(Of Form, Date)

    Public Sub Start()
        Seen.Clear()
        answers.Clear()
        firstSeen.Clear()
        watcher.Start()
    End Sub

    Public Sub Answer(ParamArray buttonTexts As String())
        For Each buttonText As String In buttonTexts
            answers.Enqueue(Function(f) ClickButton(f, buttonText))
        Next
    End Sub

    ''' <summary>Runs the action on the next window that opens modally with this name; the action closes it.</summary>
    Public Sub OnDialog(ByVal name As String, ByVal action As Action(Of Form))
        answers.Enqueue(Function(f)
                            If f.Name <> name Then Return False
                            answers.Dequeue()
                            ' Run from the window's own message loop, not from this timer, so that the
                            ' dialogs which the action opens are answered too.
                            f.BeginInvoke(action, f)
                            Return True
                        End Function)
    End Sub

    Private Function IsMessage(ByVal f As Form) As Boolean
        Return f.GetType().Name = "DialogWindow"
    End Function

    Private Function TextsOf(ByVal c As Control) As String
        Dim text As String = ""
        For Each child As Control In c.Controls
            If TypeOf child Is Label Then text &= child.Text & " "
            text &= TextsOf(child)
        Next
        Return text
    End Function

    Private Function ClickButton(ByVal f As Form, ByVal text As String) As Boolean
        Dim button As Button = FindButton(f, text)
        If button Is Nothing OrElse Not Reachable(button) Then Return False
        answers.Dequeue()
        Seen.Add(TextsOf(f).Trim())
        button.PerformClick()
        Return True
    End Function

    Public Function FindButton(ByVal c As Control, ByVal text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Text.StartsWith(text) Then Return child
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Sub watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then open.Add(f)
        Next
        For i As Integer = open.Count - 1 To 0 Step -1
            If Not firstSeen.ContainsKey(open(i)) Then firstSeen(open(i)) = Now
            If answers.Count > 0 AndAlso answers.Peek()(open(i)) Then
                Return
            ElseIf Now - firstSeen(open(i)) > TimeSpan.FromSeconds(15) Then
                Seen.Add("LEFT OPEN: " & open(i).Name & " " & TextsOf(open(i)).Trim())
                firstSeen(open(i)) = Now
                open(i).Close()
                Return
            ElseIf answers.Count = 0 AndAlso IsMessage(open(i)) Then
                Seen.Add("UNEXPECTED: " & TextsOf(open(i)).Trim())
                open(i).Close()
                Return
            End If
        Next
    End Sub

    ''' <summary>Lets the window work for a while: timers, events and dialogs.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Pumps until the condition holds or 20 s pass; returns whether it holds.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(20)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function

    ''' <summary>Clicks a control as the mouse does, once a user can see it and reach its centre.</summary>
    Public Sub Click(ByVal control As Control)
        Assert.That(WaitFor(Function() Reachable(control)), control.Name & " '" & control.Text & "' is seen and reached at its centre")
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Sub Click(ByVal spec As ComponentFactory.Krypton.Toolkit.ButtonSpec)
        Click(spec.Button)
    End Sub

    <Runtime.InteropServices.DllImport("libX11")> Private Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11")> Private Function XDefaultRootWindow(ByVal display As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11")> Private Function XTranslateCoordinates(ByVal display As IntPtr, ByVal source As IntPtr, ByVal target As IntPtr, ByVal x As Integer, ByVal y As Integer, ByRef targetX As Integer, ByRef targetY As Integer, ByRef child As IntPtr) As Boolean
    End Function
    Private ReadOnly display As IntPtr = XOpenDisplay(IntPtr.Zero)

    ''' <summary>The control whose window the X server shows at a point of the screen, above all others.</summary>
    Private Function ShownAt(ByVal point As Point) As Control
        Dim root As IntPtr = XDefaultRootWindow(display), window As IntPtr = root, child As IntPtr, x, y As Integer
        While XTranslateCoordinates(display, root, window, point.X, point.Y, x, y, child) AndAlso child <> IntPtr.Zero
            window = child
        End While
        Return Control.FromChildHandle(window)
    End Function

    ''' <summary>The points of a control (its centre if none is named) are its own on the screen, and it shows more than one colour.</summary>
    Public Function Reachable(ByVal control As Control, ByVal ParamArray points As Point()) As Boolean
        If Not control.Visible Then Return False
        Dim area As Rectangle = control.RectangleToScreen(control.ClientRectangle)
        If points.Length = 0 Then points = {New Point(area.Width \ 2, area.Height \ 2)}
        For Each p In points
            Dim under As Control = ShownAt(area.Location + CType(p, Size))
            If under Is Nothing OrElse Not (under Is control OrElse control.Contains(under)) Then Return False
        Next
        Using picture As New Bitmap(area.Width, area.Height), g As Graphics = Graphics.FromImage(picture)
            g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            For x = 0 To area.Width - 1
                For y = 0 To area.Height - 1
                    If picture.GetPixel(x, y) <> picture.GetPixel(0, 0) Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>The whole control is seen: its corners too are its own.</summary>
    Public Function Whole(ByVal control As Control) As Boolean
        Dim w As Integer = control.ClientSize.Width - 2, h As Integer = control.ClientSize.Height - 2
        Return Reachable(control, New Point(1, 1), New Point(w, 1), New Point(1, h), New Point(w, h))
    End Function
End Module

''' <summary>Each test starts Home or Form1 on files of its own and closes every window after it.</summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class WindowTest
    <OneTimeSetUp> Public Sub PointTheUpdateCheckHere()
        ' The update server's host is reached through this machine, where UpdateServer may answer.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & UpdatePort)
    End Sub

    Protected Const UpdatePort As Integer = 8765

    <SetUp> Public Sub Prepare()
        ' The program's start gives its thread the user's principal, which My.User.Name reads.
        Threading.Thread.CurrentPrincipal = New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent())
        Data.Reset()
        Dialogs.Start()
    End Sub

    <TearDown> Public Sub CloseWindows()
        MyProject.Forms.form2 = Nothing
        MyProject.Forms.ProgramForm = Nothing
        MyProject.Forms.Home = Nothing
        Gold_RemindBoard_2_GG.My.MyProject.Forms.Form1 = Nothing
        Dialogs.Pump(50)
    End Sub

    ''' <summary>Chooses an item of Home's menu as a user does: the menu button, then the item.</summary>
    Protected Sub Choose(ByVal home As Gold_RemindBoard.Home, ByVal item As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem)
        Click(home.ButtonSpecs(0))
        Dim strip As ContextMenuStrip = home.myGoldKontextMenu.Strip
        Dim entry = strip.Items.OfType(Of ToolStripMenuItem).First(Function(i) i.Text = item.Text)
        strip.Close()
        entry.PerformClick()
    End Sub

    ''' <summary>The processes of this machine whose command line names the program file.</summary>
    Protected Function Processes(ByVal program As String) As List(Of Integer)
        Dim found As New List(Of Integer)
        For Each folder As String In IO.Directory.GetDirectories("/proc")
            Dim pid As Integer
            If Integer.TryParse(IO.Path.GetFileName(folder), pid) AndAlso pid <> Process.GetCurrentProcess().Id Then
                Try
                    If IO.File.ReadAllText(folder & "/cmdline").Contains(program) Then found.Add(pid)
                Catch ex As Exception
                End Try
            End If
        Next
        Return found
    End Function

    ''' <summary>Waits for a new process of the program, ends it and says whether it started and still ran seconds later (not ended, no zombie).</summary>
    Protected Function StartedAndRunning(ByVal program As String, ByVal before As List(Of Integer)) As Boolean
        Dim started As Integer = 0
        WaitFor(Function()
                    started = Processes(program).Except(before).FirstOrDefault()
                    Return started <> 0
                End Function)
        If started = 0 Then Return False
        Pump(3000)
        Dim status As String = "/proc/" & started & "/status"
        Dim running As Boolean = IO.File.Exists(status) AndAlso Not IO.File.ReadAllText(status).Contains("State:" & vbTab & "Z")
        If running Then Process.GetProcessById(started).Kill()
        Return running
    End Function

    ''' <summary>Lets the not-activated countdown run out fast, as it does after 60 s.</summary>
    Protected Sub EndCountdown(ByVal home As Gold_RemindBoard.Home)
        home.timNeaktivováno.Interval = 1
        Assert.That(WaitFor(Function() Not home.timNeaktivováno.Enabled), "the countdown ends")
    End Sub

    ''' <summary>Shows Home as the program starts it, and waits for its start checks.</summary>
    Protected Function StartHome() As Gold_RemindBoard.Home
        Dim home = MyProject.Forms.Home
        home.Show()
        Assert.That(WaitFor(Function() Not home.bgwAktualizaceAktivac.IsBusy AndAlso (home.HbtnAktualNelze.Visible Or home.HbtnAktualizace.Visible)), "the start checks end")
        Return home
    End Function
End Class
