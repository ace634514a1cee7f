''' <summary>
''' Drives a real Form1 as a user would and reads the URLs that stubs/xdg-open records. Run under
''' stubs/run, which gives a display and the preloaded URL hand-off.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temp file as the log, so the lines it reads start from an
    ''' empty file.
    ''' </summary>
    Private ReadOnly log As String = Path.GetTempFileName()
    Private ReadOnly form As New Form1

    Public Sub New()
        ' This is set before the form is shown so that the stubbed xdg-open, which inherits this
        ' process's environment, appends to this test's log.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(log)
    End Sub

    Private Function Opened() As String()
        Return File.ReadAllLines(log)
    End Function

    ' The hand-off runs xdg-open in another process: wait, with a bound, for its line.
    Private Function WaitForLines(count As Integer) As String()
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Opened().Length < count AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(50)
        End While
        Return Opened()
    End Function

    Private Function Found(Of T As Control)() As List(Of T)
        Dim all As New List(Of T)
        ' The links sit inside group boxes, so this walks every nested control breadth-first
        ' instead of only the form's direct children.
        Dim pending As New Queue(Of Control)(form.Controls.Cast(Of Control)())
        While pending.Count > 0
            Dim c = pending.Dequeue()
            If TypeOf c Is T Then all.Add(c)
            For Each child As Control In c.Controls
                pending.Enqueue(child)
            Next
        End While
        Return all
    End Function

    Private Function Click(name As String) As String
        Dim before = Opened().Length
        ' Single throws unless exactly one control in the whole tree has this name, and anything
        ' that is not a Button is treated as a LinkLabel.
        Dim control = form.Controls.Find(name, True).Single()
        If TypeOf control Is Button Then
            DirectCast(control, Button).PerformClick()
        Else
            Dim label = DirectCast(control, LinkLabel)
            ' OnLinkClicked is not public, so reflection raises the same LinkClicked event that a
            ' click on the label's first link would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
        End If
        Dim now = WaitForLines(before + 1)
        ' The pause lets any extra launch land, so the count check below also catches a click that
        ' opened more than one URL.
        Threading.Thread.Sleep(200)
        Assert.Equal(before + 1, Opened().Length)
        ' The new line sits at index before; for example, with 3 lines already logged, the click's
        ' URL is now(3).
        Return now(before)
    End Function

    <Fact>
    Public Sub StartsOnForm1WithAllItsGroupsAndLinks()
        ' Form1 counts as the start form when it declares the assembly's entry point.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal(6, Found(Of GroupBox)().Count)
        Assert.Equal(30, Found(Of LinkLabel)().Count)
    End Sub

    <Fact>
    Public Sub EachLinkOpensItsOwnUrl()
        Dim urls = Enumerable.Range(1, 30).Select(Function(n) Click("LinkLabel" & n)).ToList()
        Assert.Equal(30, urls.Distinct().Count())
        Assert.All(urls, Sub(u) Assert.StartsWith("https://", u))
        ' urls(7) comes from LinkLabel8, because the range starts at 1 while list indexes start at
        ' 0.
        Assert.Equal("https://files.example/open?id=file08", urls(7))
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsOwnPage()
        Assert.Equal("https://videos.example/watch?v=usbdriverguide", Click("Button2"))
        Assert.Equal("https://donate.example/samplecreator", Click("Button1"))
    End Sub
End Class
