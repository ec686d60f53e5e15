''' <summary>
''' Tests for Form1 that check, through visibility and counts of message boxes, how the form starts,
''' fails and completes a run across its panels. xUnit builds a new instance for each Fact, so every
''' test gets its own shown form, which Dispose releases afterwards. Clicks use PerformClick.
''' Pointer entry is simulated by Enter, which relies on BoxesDuring to close and count any message
''' boxes that would otherwise block the test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        ' A child's Visible reads False while its parent form is hidden, so the form must be shown
        ' for the Visible assertions to mean anything.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Runs the action while a timer closes each message box it opens; returns how many it closed.
    Private Function BoxesDuring(action As Action) As Integer
        Dim closed = 0
        ' A Windows Forms timer ticks through the message loop, which a modal message box keeps
        ' pumping, so ticks still run while action is blocked.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Any open form other than the tested one counts as a box;
                                   ' ToList takes a snapshot because closing a form changes
                                   ' OpenForms.
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                       box.Close()
                                       closed += 1
                                   Next
                               End Sub
        timer.Start()
        action()
        ' Disposing stops the timer, so no later box is closed or counted.
        timer.Dispose()
        Return closed
    End Function

    ' The pointer enters the control: its MouseEnter is raised, as the window system does.
    Private Function Enter(control As Control) As Integer
        ' OnMouseEnter is protected, so it is reached by reflection; calling it raises the
        ' control's MouseEnter handlers without moving the real pointer.
        Dim onMouseEnter = GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return BoxesDuring(Sub() onMouseEnter.Invoke(control, {EventArgs.Empty}))
    End Function

    <Fact>
    Public Sub FormIsMadeFromItsResources()
        Assert.NotEmpty(form.ToolTip1.GetToolTip(form.Label5))
        Assert.True(form.livello1.Visible)
    End Sub

    <Fact>
    Public Sub InizioStartsARun()
        form.Button1.PerformClick()
        Assert.False(form.Button1.Visible)
        Assert.False(form.Label5.Visible)
    End Sub

    <Fact>
    Public Sub LeavingThePathFailsTheRun()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        ' Failing the run shows exactly one message box.
        Assert.Equal(1, Enter(form.livello1))
        Assert.True(form.Button1.Visible)
        Assert.False(form.Panel31.Visible)
        Assert.False(form.Panel32.Visible)
        Assert.True(form.Button2.Visible)
        Assert.True(form.livello1.Visible)
    End Sub

    <Fact>
    Public Sub ReteShowsMorePathOnlyDuringARun()
        ' Before Button1 starts a run, Button2 reveals nothing and stays visible.
        form.Button2.PerformClick()
        Assert.False(form.Panel31.Visible)
        Assert.True(form.Button2.Visible)
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        Assert.True(form.Panel31.Visible)
        Assert.True(form.Panel32.Visible)
        Assert.False(form.Button2.Visible)
    End Sub

    <Fact>
    Public Sub ArrivoCompletesTheLevel()
        form.Button1.PerformClick()
        Assert.Equal(1, Enter(form.Panel33))
        Assert.True(form.livello2.Visible)
        Assert.False(form.livello1.Visible)
    End Sub

    <Fact>
    Public Sub TornaAlLivello1ShowsLevel1ForANewStart()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        Enter(form.Panel33)
        form.Button3.PerformClick()
        Assert.True(form.livello1.Visible)
        Assert.False(form.livello2.Visible)
        Assert.True(form.Button1.Visible)
        Assert.False(form.Panel31.Visible)
        Assert.True(form.Button2.Visible)
    End Sub

    <Fact>
    Public Sub OutsideARunTouchesChangeNothing()
        ' With no run started, entering either control opens no box.
        Assert.Equal(0, Enter(form.livello1))
        Assert.Equal(0, Enter(form.Panel33))
        Assert.True(form.livello1.Visible)
        Assert.True(form.Button1.Visible)
    End Sub
End Class
