''' <summary>
''' Checks that startup creates Form1, and that Form1 plays its music on activation, swings its bars
''' and scrolls its title. Nested subclasses reach protected members to raise Activated and to run
''' main-form creation. Timer tests shorten intervals and pump messages, so real ticks drive the
''' assertions.
''' </summary>
Public Class IntroTests

    Private Class ActivatedForm1
        Inherits Form1
        Public Sub RaiseActivated()
            OnActivated(EventArgs.Empty)
        End Sub
    End Class

    Private Class StartApplication
        Inherits WindowsApplication2.My.MyApplication
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ' Pumps messages, so the form's timers tick, until done is true or ten seconds pass.
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' The condition is checked before the clock, so one that is already true returns without
        ' pumping.
        Do Until done() OrElse watch.Elapsed.TotalSeconds > 10
            Application.DoEvents()
        Loop
        Assert.True(done(), "timed out")
    End Sub

    <Fact>
    Public Sub StartOpensForm1()
        Using form As Form = New StartApplication().CreateMainForm()
            Assert.IsType(Of Form1)(form)
        End Using
    End Sub

    <Fact>
    Public Sub ActivatingPlaysTheMusicOnce()
        Using form As New ActivatedForm1()
            form.RaiseActivated()
            Assert.Equal(1, form.mp.TimesToPlay)
        End Using
    End Sub

    <Fact>
    Public Sub BarsSwingBackAndForth()
        Using form As New Form1()
            ' One-millisecond intervals let each phase finish within a few pumped messages.
            form.t1.Interval = 1
            form.t2.Interval = 1
            form.Show()
            PumpUntil(Function() form.t2.Enabled)
            Assert.False(form.t1.Enabled)
            ' Only one of t1 and t2 is enabled at a time, and each switch sends the odd and even
            ' bars to opposite ends.
            Assert.Equal({100, 0, 100, 0}, {form.bar1.Value, form.bar2.Value, form.bar3.Value, form.bar4.Value})
            PumpUntil(Function() form.t1.Enabled)
            Assert.False(form.t2.Enabled)
            Assert.Equal({0, 100, 0, 100}, {form.bar1.Value, form.bar2.Value, form.bar3.Value, form.bar4.Value})
        End Using
    End Sub

    <Fact>
    Public Sub TitleScrollsLeftUntilSixty()
        Using form As New Form1()
            Dim ticks As Integer = 0
            AddHandler form.t3.Tick, Sub() ticks += 1
            form.t3.Interval = 1
            form.Show()
            Dim start As Integer = form.tb1.Left
            PumpUntil(Function() ticks > 0)
            Assert.Equal(start - 5 * ticks, form.tb1.Left)
            PumpUntil(Function() form.tb1.Left <= 60)
            Dim stopped As Integer = form.tb1.Left
            ' Each tick moves tb1 five pixels left, so a last step from 61 through 65 lands
            ' between 56 and 60.
            Assert.InRange(stopped, 56, 60)
            ' Three more ticks show that the title stays put once it has stopped.
            Dim after As Integer = ticks + 3
            PumpUntil(Function() ticks >= after)
            Assert.Equal(stopped, form.tb1.Left)
        End Using
    End Sub
End Class
