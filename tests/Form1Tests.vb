Imports System.IO
Imports System.Reflection
Imports DDV_keymap
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>
    ''' Raise invokes an event-raising method by name through reflection, passing e as its only
    ''' argument; a misspelled handler name makes GetMethod return Nothing and Invoke then throws.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As Object)
        target.GetType().GetMethod(handler, Hidden).Invoke(target, New Object() {e})
    End Sub

    <Fact>
    Public Sub SwitchSwapsNameAndCodeOnEveryKey()
        Using form As New Form1()
            form.Show()
            ' Each key's label and Tag are captured in Panel1.Controls order before toggling, so
            ' the lists can be compared element by element after each click.
            Dim keys = form.Panel1.Controls.Cast(Of MyButton)().ToList()
            Dim names = keys.Select(Function(k) k.Text).ToList()
            Dim codes = keys.Select(Function(k) CStr(k.Tag)).ToList()

            ' One click on Button105 must exchange Text and Tag on every key; Button1 then reads
            ' "204" with Tag "4", and a second click restores the original labels.
            form.Button105.PerformClick()
            Assert.Equal("204", form.Button1.Text)
            Assert.Equal("4", form.Button1.Tag)
            Assert.Equal(codes, keys.Select(Function(k) k.Text))
            Assert.Equal(names, keys.Select(Function(k) CStr(k.Tag)))

            form.Button105.PerformClick()
            Assert.Equal(names, keys.Select(Function(k) k.Text))
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1OnTop()
        Dim app As New DDV_keymap.My.MyApplication()
        ' Calling OnCreateMainForm directly creates the main form without starting the
        ' application's message loop.
        GetType(DDV_keymap.My.MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim form = Assert.IsType(Of Form1)(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app))
        form.Show()
        Assert.Same(form, Module1.mainform)
        Assert.True(form.TopMost)
        form.Close()
    End Sub

    <Fact>
    Public Sub HoverShowsTheOtherSideOfTheKeyAndLeaveClearsIt()
        Using form As New Form1()
            form.Show()
            ' Hovering shows the key's other side in Label1: its Tag ("100") before the switch and
            ' its text ("ESC") after it, while leaving clears the label.
            Raise(form.Button104, "OnMouseHover", EventArgs.Empty)
            Assert.Equal("100", form.Label1.Text)
            Raise(form.Button104, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal("", form.Label1.Text)
            Raise(form.Button78, "OnMouseHover", EventArgs.Empty)
            Assert.Equal("603", form.Label1.Text)

            form.Button105.PerformClick()
            Raise(form.Button104, "OnMouseHover", EventArgs.Empty)
            Assert.Equal("ESC", form.Label1.Text)

            ' A button with no Tag, added outside Panel1, must leave Label1 unchanged when
            ' hovered.
            Dim untagged As New MyButton()
            form.Controls.Add(untagged)
            Raise(untagged, "OnMouseHover", EventArgs.Empty)
            Assert.Equal("ESC", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkOpensTheSiteInTheBrowser()
        ' The browser's stand-in: Mono first runs a program whose path is the URL itself.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim record = Path.Combine(folder, "opened")
        Directory.CreateDirectory(Path.Combine(folder, "http:"))
        Dim browser = Path.Combine(folder, "http:", "www.keymap-tools.example")
        ' The script writes the path it was invoked by ($0) into record, so the assertion can see
        ' the full URL.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & record & "'" & vbLf)
        ' WaitForExit ensures the script is executable before the link is clicked.
        Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = folder
            Using form As New Form1()
                form.Show()
                Raise(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
            End Using
            ' The script runs in a separate process, so the record is polled every 100 ms for up
            ' to about ten seconds.
            Dim waited = Stopwatch.StartNew()
            Do Until File.Exists(record) AndAlso File.ReadAllText(record).Contains("www.keymap-tools.example") OrElse waited.Elapsed.TotalSeconds > 10
                Threading.Thread.Sleep(100)
            Loop
            Assert.Contains("http://www.keymap-tools.example", File.ReadAllText(record))
        Finally
            ' The working directory is restored and the temporary folder removed even when the
            ' assertion fails.
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
