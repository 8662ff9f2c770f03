' Drives the real forms as the program joins them: shown, clicked, and pumped on the test's thread.
Public Class FormsTests
    Implements IDisposable

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        ' Tests may run from a shadow copy of BTD.exe without the libraries beside it.
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BTD.exe") & """")
            ' WaitForExit returns False only if the process is still running after three seconds,
            ' so a crash at startup fails the test; Kill then ends the process.
            Assert.False(program.WaitForExit(3000))
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub DecimalToBinaryStepsAndResult()
        Dim f As New MAin
        f.Show()
        ' Dividing 13 by 2 gives quotients 6, 3, 1, 0 and remainders 1, 0, 1, 1; read from last to
        ' first, these give "1101". One message box is expected on the way.
        Dim boxes = Convert(f, "13")
        Assert.Equal(1, boxes)
        Assert.Equal({"13", "6", "3", "1"}, Items(f, "listnum"))
        Assert.Equal({"6", "3", "1", "0"}, Items(f, "list2"))
        Assert.Equal({"1", "0", "1", "1"}, Items(f, "listmod"))
        Assert.Equal("1101", Find(Of TextBox)(f, "rsl").Text)

        ' Empty input is expected to give "0".
        Convert(f, "")
        Assert.Equal("0", Find(Of TextBox)(f, "rsl").Text)

        Convert(f, "-13")
        Assert.Equal("-1101", Find(Of TextBox)(f, "rsl").Text)
    End Sub

    <Fact>
    Public Sub StepRowsFollowEachOther()
        Dim f As New MAin
        f.Show()
        Convert(f, "13")
        Dim lists = {"listnum", "list2", "listmod"}.Select(Function(n) Find(Of ListBox)(f, n)).ToArray()
        For Each chosen In lists
            ' Each list selects a different row (0, 1, 2), so every pass shows that the other two
            ' lists follow to the same row.
            chosen.SelectedIndex = Array.IndexOf(lists, chosen)
            Assert.All(lists, Sub(l) Assert.Equal(chosen.SelectedIndex, l.SelectedIndex))
        Next
    End Sub

    <Fact>
    Public Sub BinaryToDecimalStepsResultAndBadDigit()
        Dim f As New BTD
        f.Show()
        ' For "110100", listnum lists the digits from the right, list2 the powers of two, and
        ' listmod each digit times its power. The sum is 4 + 16 + 32 = 52, with no message box.
        Assert.Equal(0, Convert(f, "110100"))
        Assert.Equal({"0", "0", "1", "0", "1", "1"}, Items(f, "listnum"))
        Assert.Equal({"1", "2", "4", "8", "16", "32"}, Items(f, "list2"))
        Assert.Equal({"0", "0", "4", "0", "16", "32"}, Items(f, "listmod"))
        Assert.Equal("52", Find(Of TextBox)(f, "rsl").Text)

        Convert(f, "")
        Assert.Equal("0", Find(Of TextBox)(f, "rsl").Text)

        ' A bad digit shows one box and leaves the result empty. The lists must be enabled again,
        ' or Convert waits out its limit.
        Assert.Equal(1, Convert(f, "1a1"))
        Assert.Equal("", Find(Of TextBox)(f, "rsl").Text)
        Assert.True(Find(Of ListBox)(f, "listnum").Enabled)
    End Sub

    <Fact>
    Public Sub EachConverterSwitchesToTheOther()
        Dim d2b As New MAin
        d2b.Show()
        Find(Of Button)(d2b, "Button3").PerformClick()
        Assert.True(d2b.IsDisposed)
        ' Single also checks that exactly one converter of the other kind was opened.
        Dim b2d = Application.OpenForms.OfType(Of BTD)().Single()
        Assert.True(b2d.Visible)

        Find(Of Button)(b2d, "Button2").PerformClick()
        Assert.True(b2d.IsDisposed)
        Assert.True(Application.OpenForms.OfType(Of MAin)().Single().Visible)
    End Sub

    <Fact>
    Public Sub ForContactOpensTheAboutBoxAndItsButtonClosesIt()
        Dim f As New MAin
        f.Show()
        Dim link = Find(Of LinkLabel)(f, "LinkLabel1")
        ' LinkLabel has no public way to raise LinkClicked, so its protected handler is called
        ' through reflection with the first link.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Dim about = Application.OpenForms.OfType(Of ab)().Single()
        Assert.True(about.Visible)

        Find(Of Button)(about, "Button1").PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the forms each test leaves open. ToList copies the collection because closing a
        ' form changes OpenForms.
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Searches nested controls too and takes the first match; it fails if no control has that
        ' name.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Items(form As Form, name As String) As String()
        Return Find(Of ListBox)(form, name).Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ' Types the number, clicks Convert and pumps messages until the lists are enabled again,
    ' closing every message box on the way; returns how many there were.
    Private Shared Function Convert(form As Form, number As String) As Integer
        Dim boxes As Integer
        ' A Windows Forms timer ticks on this thread, inside any modal message loop, so it can
        ' close modal forms that would otherwise block the click.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(b) b.Modal).ToList()
                    boxes += 1
                    box.Close()
                Next
            End Sub
        closer.Start()
        Find(Of TextBox)(form, "num").Text = number
        Find(Of Button)(form, "Button1").PerformClick()
        ' Sets a ten-second limit, so a conversion that never enables the lists again cannot hang
        ' the test.
        Dim limit = Date.Now.AddSeconds(10)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until Find(Of ListBox)(form, "listnum").Enabled OrElse Date.Now > limit
        ' Disposing stops the timer, so it cannot close or count boxes from later steps.
        closer.Dispose()
        Return boxes
    End Function
End Class
