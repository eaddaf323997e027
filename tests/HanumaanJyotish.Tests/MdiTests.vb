''' <summary>
''' Drives Mdi through its menus and buttons: startup, the font choice at load, a topic's chart and
''' labels, Exit closing windows on their timers, and the two companion charts replacing each other.
''' Rows go in through Execute, and closes made by timers are awaited with PumpUntil.
''' </summary>
Public Class MdiTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartOpensMdiWithItsFileMenu()
        Dim app = Hanumaan_Jyotish.My.MyProject.Application
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are protected, so reflection runs the startup step that
        ' My.Application runs and reads back the form it chose.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(Mdi, app.GetType().GetProperty("MainForm", hidden).GetValue(app))

        Assert.True(Mdi.Visible)
        Assert.Equal({Mdi.q1, Mdi.ToolStripMenuItem1, Mdi.ToolStripMenuItem2, Mdi.ToolStripMenuItem4, Mdi.ToolStripMenuItem3, Mdi.ToolStripMenuItem5, Mdi.JhGuqekuPØToolStripMenuItem},
                     Mdi.FileMenu.DropDownItems.Cast(Of ToolStripItem)())
        For Each group In {Mdi.q1, Mdi.ToolStripMenuItem1, Mdi.ToolStripMenuItem2, Mdi.ToolStripMenuItem4}
            Assert.Equal(10, group.DropDownItems.Count)
        Next
        Assert.Equal(5, Mdi.JhGuqekuPØToolStripMenuItem.DropDownItems.Count)
    End Sub

    ''' <summary>
    ''' A width of 900 falls in the smaller case, because the large fonts need a width above 900.
    ''' </summary>
    <Theory>
    <InlineData(1000, 14.5F, True, 17.5F)>
    <InlineData(900, 11.8F, False, 14.5F)>
    Public Sub LoadPicksTheLargerFontsOnlyAboveAWidthOf900(width As Integer, verseSize As Single, verseBold As Boolean, headingSize As Single)
        ' The Normal window state lets the set width stand, as the first assert checks.
        Using form As New Hanumaan_Jyotish.Mdi With {.WindowState = FormWindowState.Normal, .Width = width}
            form.Show()
            Assert.Equal(width, form.Width)
            Assert.Equal(verseSize, form.LShlok.Font.Size)
            Assert.Equal(verseBold, form.LShlok.Font.Bold)
            Assert.Equal(headingSize, form.Label1.Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub TopicShowsItsChartAndRowAndANextTopicWithoutRowSwapsOnlyTheChart()
        Execute("DELETE FROM ShlokDtl WHERE ID = @p0 OR ID = @p1", 38, 3)
        Execute("INSERT INTO ShlokDtl (ID, S_Q, Shlok, Dtl) VALUES (@p0, @p1, @p2, @p3)", 38, "heading", "verse", "explanation")

        Mdi.A1.PerformClick()
        Dim chart = Forms.MainForm
        Assert.True(chart.Visible)
        Assert.Same(Mdi, chart.Owner)
        Assert.NotNull(chart.BackgroundImage)
        Assert.False(chart.Timer1.Enabled)
        ' Topic A1 shows number 1 and row 38, with the heading in Label1 followed by " ¢".
        Assert.Equal({"1", "38", "heading ¢", "verse", "explanation"}, {Mdi.Label2.Text, Mdi.Label3.Text, Mdi.Label1.Text, Mdi.LShlok.Text, Mdi.LblDtl.Text})

        Dim firstChart = chart.BackgroundImage
        ' Row 3 was deleted above, so only Label2 and Label3 change and the other three labels
        ' keep A1's text, while the same chart window gets a new image with Timer1 on.
        Mdi.A2.PerformClick()
        Assert.Same(chart, Forms.MainForm)
        Assert.NotSame(firstChart, chart.BackgroundImage)
        Assert.True(chart.Timer1.Enabled)
        Assert.Equal({"2", "3", "heading ¢", "verse", "explanation"}, {Mdi.Label2.Text, Mdi.Label3.Text, Mdi.Label1.Text, Mdi.LShlok.Text, Mdi.LblDtl.Text})
    End Sub

    <Fact>
    Public Sub ExitClosesTheChartWindowAndTheHanumanScreenOnTheirTimers()
        Mdi.PØ1ToolStripMenuItem.PerformClick()
        Dim screen = Forms.H_S_1
        Mdi.A1.PerformClick()
        Dim chart = Forms.MainForm
        Assert.True(screen.Visible AndAlso chart.Visible)

        Mdi.Button1.PerformClick()
        ' Exit closes neither window at once; pumping lets their timers tick, and Mdi stays open.
        PumpUntil(Function() screen.IsDisposed AndAlso chart.IsDisposed)
        Assert.True(screen.IsDisposed)
        Assert.True(chart.IsDisposed)
        Assert.True(Mdi.Visible)
    End Sub

    <Fact>
    Public Sub EachCompanionChartItemClosesTheOtherChart()
        Mdi.ToolStripMenuItem3.PerformClick()
        Dim ramS = Forms.RamS
        Assert.True(ramS.Visible)
        Assert.Same(Mdi, ramS.Owner)

        ' Opening KsnS disposes the RamS that was shown, so the test checks the object it kept,
        ' because reading Forms.RamS again would make a new one.
        Mdi.ToolStripMenuItem5.PerformClick()
        Assert.True(ramS.IsDisposed)
        Assert.True(Forms.KsnS.Visible)
        Assert.Same(Mdi, Forms.KsnS.Owner)
    End Sub
End Class
