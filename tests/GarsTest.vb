Imports System.Reflection
Imports System.Text.RegularExpressions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: a GARSDir of its own seeded from stubs/GARS, the program's default form
''' instances, and a user's clicks on the program started in a child process.
''' </summary>
Public MustInherit Class GarsTest
    Implements IDisposable

    Protected Const NotConfigured As String = "아직 구성되지 않았습니다."
    Protected ReadOnly GarsDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly m_Programs As New List(Of Process)

    Protected Sub New()
        Dim root = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..")
        FileIO.FileSystem.CopyDirectory(Path.Combine(root, "stubs", "GARS"), GarsDir)
        Directory.CreateDirectory(Path.Combine(GarsDir, "Config", "Settings"))
        Environment.SetEnvironmentVariable("GARSDir", GarsDir)
    End Sub

    Friend ReadOnly Property Forms As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Full path of a file under GARSDir, named as the program names it.</summary>
    Protected Function InGars(ByVal name As String) As String
        Return Path.Combine(GarsDir, name.Replace("\", "/"))
    End Function

    Protected Sub Make(ByVal name As String, ParamArray lines() As String)
        File.WriteAllLines(InGars(name), lines)
    End Sub

    ''' <summary>Waits for a file that a started program writes, and returns its lines.</summary>
    Protected Function WaitForLines(ByVal name As String) As String()
        For attempt = 1 To 100
            If File.Exists(InGars(name)) Then Return File.ReadAllLines(InGars(name))
            Threading.Thread.Sleep(100)
        Next
        Throw New FileNotFoundException(name)
    End Function

    Protected Shared Sub Hover(ByVal target As Control)
        GetType(Control).GetMethod("OnMouseHover", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Starts the program as the README does, in a child process on this display.</summary>
    Protected Function StartProgram() As Process
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """") With {.UseShellExecute = False})
        m_Programs.Add(program)
        Return program
    End Function

    Protected Shared Function Run(ByVal file As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' The place on screen of the visible window whose caption is name, the index-th from the top;
    ''' waits up to ten seconds for it to appear.
    ''' </summary>
    Protected Shared Function Locate(ByVal name As String, Optional ByVal index As Integer = 0) As Rectangle
        For attempt = 1 To 100
            Dim visible = Run("xdotool", "search --onlyvisible --name .").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim found = (From m In Regex.Matches(Run("xwininfo", "-root -tree"), "(0x[0-9a-f]+) ""([^""]*)"": \(.*\)  (\d+)x(\d+)\S*  \+(-?\d+)\+(-?\d+)").Cast(Of Match)()
                         Where m.Groups(2).Value = name AndAlso visible.Contains(Convert.ToInt64(m.Groups(1).Value, 16).ToString())
                         Select place = New Rectangle(CInt(m.Groups(5).Value), CInt(m.Groups(6).Value), CInt(m.Groups(3).Value), CInt(m.Groups(4).Value))
                         Order By place.Top).ToList()
            If found.Count > index Then Return found(index)
            Threading.Thread.Sleep(100)
        Next
        Throw New Exception(name & " is not on screen")
    End Function

    ''' <summary>Clicks the middle of a window that Locate finds, as a user would.</summary>
    Protected Shared Sub Click(ByVal name As String, Optional ByVal index As Integer = 0)
        Dim place = Locate(name, index)
        Run("xdotool", String.Format("mousemove {0} {1} sleep 0.5 click 1", place.X + place.Width \ 2, place.Y + place.Height \ 2))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Close()
        Next
        For Each program In m_Programs
            If Not program.HasExited Then program.Kill()
        Next
        Directory.Delete(GarsDir, True)
    End Sub
End Class
