''' <summary>
''' One test a job of Form1, each through the program's own wiring: Timer1 ticking, PerformClick and
''' the Handles clauses. Every test starts in a fresh temp folder with no stored registration.
''' </summary>
Public Class Form1Tests
    Const RegKey = "Software\Microsoft\Windows\CurrentVersion\inet"
    Const Saved = "Mine◆" & vbCrLf & "first" & vbCrLf & "second"

    ' Section 1 has a blank line (it takes slot 2) and an 11th entry, section 2 a padded entry,
    ' section 19 two entries (their handlers lie in two files); the 31st section, past the menu, has
    ' 101 entries.
    Shared ReadOnly Entries As String()() = Enumerable.Range(0, 32).Select(Function(n) If(n = 1,
        {"a1", "", "a3", "a4", "a5", "a6", "a7", "a8", "a9", "a10", "a11"},
        If(n = 2, {"  b1  "}, If(n = 19, {"s1", "s2"}, If(n = 31, Enumerable.Range(1, 101).Select(Function(k) "z" & k).ToArray(), New String() {}))))).ToArray()
    Shared ReadOnly Sample As String = "before any heading" & vbCrLf & String.Concat(Enumerable.Range(1, 31).Select(
        Function(n) "H" & n & "◆" & vbCrLf & String.Concat(Entries(n).Select(Function(e) e & vbCrLf))))

    Shared Function Fresh(Optional data As String = Nothing) As String
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        Registry.CurrentUser.DeleteSubKeyTree(RegKey, False)
        If data IsNot Nothing Then File.WriteAllText("data.dat", data)
        Return dir
    End Function

    ' Creates Form1 as the program does and pumps messages until Timer1 has switched itself off.
    Shared Function Start() As Form1
        Dim f As New Form1()
        f.Show()
        Dim until = DateTime.Now.AddSeconds(10)
        Do While f.Timer1.Enabled AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return f
    End Function

    Shared Function Stored(name As String) As Object
        Using k = Registry.CurrentUser.OpenSubKey(RegKey)
            Return k?.GetValue(name)
        End Using
    End Function

    ' Unregistered layout: the banner and Button4 show and TextBox1 keeps its place below them.
    Shared Sub AssertUnregistered(f As Form1)
        f.Show()
        Assert.True(f.PictureBox1.Visible)
        Assert.True(f.Button4.Visible)
        Assert.NotEqual(New Point(0, 0), f.TextBox1.Location)
    End Sub

    <Fact>
    Sub StartLoadsDataIntoTextAndMenu()
        Fresh(Sample)
        ' The window shows every line but blank ones, so that Button1 writes back the whole file.
        Dim want = "before any heading" & vbCrLf
        For n = 1 To 31
            want &= "H" & n & "◆" & vbCrLf
            For Each e In Entries(n).Select(Function(x) x.Trim()).Where(Function(x) x <> "")
                want &= e & vbCrLf
            Next
        Next
        Using f = Start()
            Assert.False(f.Visible)
            Assert.Equal(want, f.TextBox1.Text)
            For n = 1 To 30
                Dim section = f.ContextMenu1.MenuItems(n - 1)
                Assert.True(section.Visible)
                Assert.Equal("H" & n, section.Text)
                For k = 1 To 10
                    Dim e = If(k <= Entries(n).Length, Entries(n)(k - 1).Trim(), "")
                    Assert.Equal(e <> "", section.MenuItems(k - 1).Visible)
                    If e <> "" Then Assert.Equal(e, section.MenuItems(k - 1).Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub StartWithoutDataShowsNoSection()
        Fresh()
        Using f = Start()
            Assert.Equal("", f.TextBox1.Text)
            Assert.All(f.ContextMenu1.MenuItems.Cast(Of MenuItem)().Take(30), Sub(m) Assert.False(m.Visible))
        End Using
    End Sub

    <Fact>
    Sub StartWritesDemoPairAndKeepsUnregisteredLayout()
        Fresh()
        Using f = Start()
            Assert.Equal("DemoUser", Stored("myn"))
            Assert.Equal("0987654321", Stored("myp"))
            AssertUnregistered(f)
        End Using
        Using k = Registry.CurrentUser.CreateSubKey(RegKey)
            k.SetValue("myn", "Someone")
            k.SetValue("myp", "1")
        End Using
        Using f = Start()
            Assert.Equal("Someone", Stored("myn"))
            AssertUnregistered(f)
        End Using
    End Sub

    <Fact>
    Sub EntryClickCopiesItsText()
        Fresh(Sample)
        Using f = Start()
            f.MenuItem1a1.PerformClick()
            Assert.Equal("a1", Clipboard.GetText())
            f.MenuItem19a2.PerformClick()
            Assert.Equal("s2", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Sub Button2PutsHeadingMarkAtCaret()
        Fresh()
        Using f = Start()
            f.Show()
            f.TextBox1.Text = "abcdef"
            f.TextBox1.Select(2, 2)
            f.Button2.PerformClick()
            Assert.Equal("ab◆" & vbCrLf & "ef", f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub Button3HidesAndMIupShows()
        Fresh()
        Using f = Start()
            f.Show()
            f.Button3.PerformClick()
            Assert.False(f.Visible)
            f.MIup.PerformClick()
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Sub WrongOrEmptyRegistrationIsRefused()
        Fresh()
        Using f = Start()
            f.Show()
            For Each pair In {({"Someone", "1"}), ({"", ""})}
                f.Button4.PerformClick()
                Assert.False(f.Button4.Visible Or f.PictureBox1.Visible)
                Assert.True(f.Label1.Visible And f.Label2.Visible And f.TextBox2.Visible And f.TextBox3.Visible And f.Button5.Visible)
                f.TextBox2.Text = pair(0)
                f.TextBox3.Text = pair(1)
                Dim message As String = Nothing
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler closer.Tick, Sub()
                                            For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot f).ToArray()
                                                message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                                box.Close()
                                                closer.Stop()
                                            Next
                                        End Sub
                closer.Start()
                f.Button5.PerformClick()
                closer.Dispose()
                Assert.Equal("注册不成功!", message)
                Assert.False(f.Label1.Visible Or f.Label2.Visible Or f.TextBox2.Visible Or f.TextBox3.Visible Or f.Button5.Visible)
                AssertUnregistered(f)
                Assert.Equal("DemoUser", Stored("myn"))
                Assert.Equal("0987654321", Stored("myp"))
            Next
        End Using
    End Sub

    <Fact>
    Sub PictureBox1OpensHomepage()
        Dim dir = Fresh()
        ' A stand-in browser where Mono looks for the address as a program: it records its call.
        Directory.CreateDirectory("http:")
        File.WriteAllText("http:/homepage.example", "#!/bin/sh" & vbLf & "echo ""$0"" > opened" & vbLf)
        Process.Start("chmod", "+x http:/homepage.example").WaitForExit()
        Using f = Start()
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.PictureBox1, {EventArgs.Empty})
        End Using
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until File.Exists(Path.Combine(dir, "opened")) AndAlso File.ReadAllText(Path.Combine(dir, "opened")) <> "" OrElse DateTime.Now > until
            Thread.Sleep(50)
        Loop
        Assert.EndsWith("http://homepage.example" & vbLf, File.ReadAllText(Path.Combine(dir, "opened")))
    End Sub

    Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Declare Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Integer) As IntPtr
    Declare Function XGetSelectionOwner Lib "libX11.so.6" (display As IntPtr, selection As IntPtr) As IntPtr
    Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer

    ' Runs Driver.Main in a child process, where End may end the process, with Debian's trayer as
    ' the system tray on the display, so that the icon docks as on a desktop.
    Shared Function RunDriver(job As String, dir As String) As Integer
        Using tray = Process.Start("trayer", "--edge top --align right")
            Try
                ' The tray is ready once it owns the display's system tray selection.
                Dim x = XOpenDisplay(IntPtr.Zero)
                Dim selection = XInternAtom(x, "_NET_SYSTEM_TRAY_S0", 0)
                Dim until = DateTime.Now.AddSeconds(10)
                Do While XGetSelectionOwner(x, selection) = IntPtr.Zero AndAlso DateTime.Now < until
                    Thread.Sleep(50)
                Loop
                Assert.NotEqual(IntPtr.Zero, XGetSelectionOwner(x, selection))
                XCloseDisplay(x)
                Using p = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(Driver).Assembly.CodeBase).LocalPath & """ " & job & " """ & dir & """") With {.UseShellExecute = False})
                    ' A docked icon that End leaves to the finalizer thread freezes the process
                    ' until Mono gives up on that thread after about 40 s; a clean end takes under 1 s.
                    Dim ended = p.WaitForExit(20000)
                    If Not ended Then p.Kill()
                    Assert.True(ended, job & " left the process running")
                    Return p.ExitCode
                End Using
            Finally
                tray.Kill()
                tray.WaitForExit()
            End Try
        End Using
    End Function

    <Fact>
    Sub Button1SavesAndEnds()
        Dim dir = Fresh("Old◆" & vbCrLf & "old")
        Assert.Equal(0, RunDriver("Button1", dir))
        Assert.Equal(Saved, File.ReadAllText(Path.Combine(dir, "data.dat")))
        Using f = Start()
            Assert.Equal(Saved & vbCrLf, f.TextBox1.Text)
            Assert.Equal("Mine", f.MenuItem1.Text)
            Assert.Equal("second", f.MenuItem1a2.Text)
        End Using
    End Sub

    <Fact>
    Sub MIendEnds()
        Dim dir = Fresh()
        Assert.Equal(0, RunDriver("MIend", dir))
    End Sub

    ' For the child process: starts Form1 in the folder given, then performs the click named.
    Friend Shared Function Drive(args As String()) As Integer
        Environment.CurrentDirectory = args(1)
        Dim f = Start()
        f.Show()
        f.TextBox1.Text = Saved
        If args(0) = "Button1" Then f.Button1.PerformClick() Else f.MIend.PerformClick()
        Return 3
    End Function
End Class

Module Driver
    Function Main(args As String()) As Integer
        Return Form1Tests.Drive(args)
    End Function
End Module
