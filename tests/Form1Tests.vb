Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

' Mono's drawing library is not safe for forms made on parallel test threads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ' Raises the LinkLabel's own click, with the given folder as the working folder, so that only
    ' the form's Handles clauses decide what runs.
    Private Shared Sub ClickIn(form As Form, name As String, folder As String)
        ' Find with True searches nested controls too, and indexing the first match throws if the
        ' name is absent.
        Dim link = DirectCast(form.Controls.Find(name, True)(0), LinkLabel)
        ' OnLinkClicked is protected, so reflection is needed; anything a handler throws comes
        ' back wrapped in a TargetInvocationException.
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim previous = Environment.CurrentDirectory
        ' Process.Start resolves a relative program path against this folder, so each click stays
        ' inside the test's own folder.
        Environment.CurrentDirectory = folder
        Try
            onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Finally
            ' Restored even when the handler throws, so later tests do not run inside a temp
            ' folder.
            Environment.CurrentDirectory = previous
        End Try
    End Sub

    Private Shared Function NewFolder() As String
        ' A random name gives each test a fresh, empty folder.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub StartShowsBothBoxesAndTheChannelLink()
        Using form As New Form1()
            form.Show()
            ' Find with False looks only at the form's direct children, and only labels with text
            ' are counted.
            Dim labelled = Function(box As String) form.Controls.Find(box, False)(0).Controls.OfType(Of LinkLabel)().Count(Function(l) l.Text <> "")
            Assert.Equal(43, labelled("GroupBox2"))
            Assert.Equal(16, labelled("GroupBox1"))
            ' LinkLabel19 sits on the form itself rather than inside either box.
            Assert.Same(form, form.Controls.Find("LinkLabel19", True)(0).Parent)
        End Using
    End Sub

    <Theory>
    <InlineData("LinkLabel42", "https://drive.google.com/file/d/1qXlYCno5uD80OvAa1vL_T5JJxn0OQP8U/view?usp=sharing")>
    <InlineData("LinkLabel65", "https://drive.google.com/file/d/1NloTzOoV0BVRtUXoAAI1O-jeV_wqzK_9/view?usp=sharing")>
    <InlineData("LinkLabel38", "https://drive.google.com/file/d/13xOWt8hwwnM-nsNMYT1omwt-hKFR_K8Q/view?usp=sharing")>
    <InlineData("LinkLabel20", "https://drive.google.com/file/d/19OAZu7BBrYyLzuM3VyimrrofGnZ-Yg3F/view?usp=sharing")>
    <InlineData("LinkLabel19", "https://www.youtube.com/c/evbetra")>
    Public Sub ClickHandsItsOwnAddressToProcessStart(name As String, address As String)
        Dim folder = NewFolder()
        Dim marker = Path.Combine(folder, "marker")
        ' Under Mono, Process.Start runs a program whose path, relative to the working folder, is the address.
        Dim script = Path.Combine(folder, address.Replace("://", ":/"))
        ' Creates the nested folders that the address's slashes imply.
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        ' The script writes its own path into the marker, so the marker existing proves the script
        ' ran.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & marker & "'" & vbLf)
        ' The script must be executable before the click, so the test waits for chmod to finish.
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Using form As New Form1()
            ClickIn(form, name, folder)
        End Using
        Dim waited = Stopwatch.StartNew()
        ' The started program runs on its own, so the test polls every 50 ms for up to 10 seconds.
        Do Until File.Exists(marker) OrElse waited.ElapsedMilliseconds > 10000
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(marker), name & " did not hand " & address & " to Process.Start")
    End Sub

    <Fact>
    Public Sub EveryLabelledLinkIsBoundAndTheBlankOneIsNot()
        Using form As New Form1()
            ' Gathers links on the form and one level inside its children, blank ones included.
            Dim links = form.Controls.OfType(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of LinkLabel)()).Concat(form.Controls.OfType(Of LinkLabel)()).ToList()
            Assert.Equal(61, links.Count)
            ' An empty folder holds no program matching any address.
            Dim empty = NewFolder()
            For Each link In links.Where(Function(l) l.Text <> "")
                ' With no program at the address, Mono's Process.Start throws, and nothing in the handler catches it.
                Dim thrown = Assert.Throws(Of TargetInvocationException)(Sub() ClickIn(form, link.Name, empty))
                Assert.IsType(Of Win32Exception)(thrown.InnerException)
            Next
            ' No assertion follows: the test fails only if clicking the blank link throws, so no
            ' handler may start a process for it.
            ClickIn(form, "LinkLabel45", empty)
        End Using
    End Sub
End Class
