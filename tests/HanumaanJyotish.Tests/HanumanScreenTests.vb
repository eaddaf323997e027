''' <summary>
''' For each of the five Hanuman screens, the test opens the screen from Mdi's menu, clicks one
''' answer cell and then the screen's close button, checking Mdi's labels at each step. Each case
''' first stores its own answer row, so the text in LblDtl proves the cell read the row for that
''' screen and cell number. PumpUntil lets the close timer tick before the checks.
''' </summary>
Public Class HanumanScreenTests
    Inherits ProgramTest

    <Theory>
    <InlineData(1, "a2", "Button50")>
    <InlineData(2, "a26", "Button1")>
    <InlineData(3, "A7", "Button1")>
    <InlineData(4, "a9", "Button1")>
    <InlineData(5, "a40", "Button1")>
    Public Sub ScreenShowsTheAnswerOfItsCellAndItsXButtonClosesIt(screenNumber As Integer, cell As String, xButton As String)
        Dim id = Integer.Parse(cell.Substring(1))
        Dim answer = "answer " & screenNumber & "-" & id
        Execute("DELETE FROM H_S_1 WHERE HS = @p0 AND ID = @p1", screenNumber, id)
        Execute("INSERT INTO H_S_1 (HS, ID, Ans) VALUES (@p0, @p1, @p2)", screenNumber, id, answer)

        Mdi.JhGuqekuPØToolStripMenuItem.DropDownItems("PØ" & screenNumber & "ToolStripMenuItem").PerformClick()
        Dim screen = Application.OpenForms("H_S_" & screenNumber)
        Assert.True(screen.Visible)
        Assert.True(Mdi.lblExt.Visible)
        Assert.NotEqual("", Mdi.LblDtl.Text)

        CType(screen.Controls(cell), Button).PerformClick()
        Assert.Equal(answer, Mdi.LblDtl.Text)

        CType(screen.Controls(xButton), Button).PerformClick()
        PumpUntil(Function() screen.IsDisposed)
        Assert.True(screen.IsDisposed)
        Assert.False(Mdi.lblExt.Visible)
        Assert.Equal("", Mdi.LblDtl.Text)
    End Sub
End Class
