''' <summary>
''' Fourth Hanuman question screen: nine answer cells in three rows of three over its picture. Cell
''' aN reads the row HS=4, ID=N into Mdi's LblDtl.
''' </summary>
Public Class H_S_4
    ''' <summary>
    ''' Pass counter for Timer2_Tick, starting at 0.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' The screen's close button only switches Timer2 on; that timer's tick shrinks the screen and
    ''' closes it, after which H_S_4_FormClosed releases the cursor and clears Mdi's labels.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' While Timer1 runs, each tick sets the clip again from the screen's current location and
    ''' size, so the confinement follows the screen when it moves or resizes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The cursor stays inside this screen, unless the main window is minimized.
            If Mdi.WindowState <> FormWindowState.Minimized Then
                Cursor.Clip = New Rectangle(Me.Location.X, Me.Location.Y, Me.Size.Width, Me.Size.Height)
            Else
                ' An empty Rectangle lifts the clip, letting the cursor move over the whole
                ' display.
                Cursor.Clip = New Rectangle
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load shows this screen as the only chart over Mdi, starts the cursor confinement and puts
    ''' the instruction text in LblDtl until a cell replaces it.
    ''' </summary>
    Private Sub H_S_4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Closes the other screens so only this one shows over the main window.
            MainForm.Close()
            KsnS.Close()
            RamS.Close()
            H_S_1.Close()
            H_S_2.Close()
            H_S_3.Close()
            H_S_5.Close()
            Mdi.Refresh()

            ' Timer1 stays on until a cell is clicked or the screen closes, since both of those
            ' switch it off.
            Me.Timer1.Enabled = True
            Mdi.lblExt.Visible = True
            Mdi.LblDtl.Text = "dk;Z dh iwfrZ d¨ ysdj vius iz'u dk mÙkj tkuus ds fy, ¼guqeku th dk /;ku djds½ Åij fn;s x, fdlh ,d d¨" & Chr(147) & "Bd ij fDyd djsaA"

            ' The test is strictly above 900: a 1000-wide Mdi centres LblDtl in the middle, while
            ' one exactly 900 wide puts it at the bottom.
            If Mdi.Size.Width > 900 Then
                Mdi.LblDtl.TextAlign = ContentAlignment.MiddleCenter
                Mdi.Label1.TextAlign = ContentAlignment.MiddleRight
            Else
                Mdi.LblDtl.TextAlign = ContentAlignment.BottomCenter
                Mdi.Label1.TextAlign = ContentAlignment.TopRight
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub H_S_4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Timer1 stops before the clip is released, so no later tick confines the cursor again.
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
            ' lblExt shows only while a Hanuman screen is open, and the three labels are emptied
            ' so no answer or verse stays on Mdi after closing.
            Mdi.lblExt.Visible = False
            Mdi.LblDtl.Text = ""
            Mdi.Label1.Text = ""
            Mdi.LShlok.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the screen in passes i = 0 to 3, recursing within the one tick, then closes it.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Pass i makes 41 - i assignments, each taking i off both dimensions. Two assignments
            ' turn W by H into W - 2i by H - 2i, so pass 1 (40 assignments) takes 40 off each
            ' dimension and pass 3 (38 assignments) takes 114.
            For aa As Integer = i To 40
                Me.Size = New Point(Me.Size.Height - i, Me.Size.Width - i)
            Next
            ' i is a field and is never reset, so it counts across the nested calls: the first
            ' tick runs passes 0 to 3, and the close comes at i = 4.
            i = i + 1
            If i = 4 Then
                Me.Close()
            Else
                Call Timer2_Tick(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each cell follows the same steps: fetch its answer row, show its Ans in LblDtl, then stop
    ''' Timer1 and lift the clip so the cursor is free once an answer shows.
    ''' </summary>
    Private Sub a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.Click
        Try
            ' The reader stays open in MyReader, and the next executereader call closes it.
            executereader("Select * from H_S_1 where HS=4 AND  ID=1")
            ' With no matching row, LblDtl keeps its earlier text. A NULL Ans fails the conversion
            ' to String and goes to the message box, leaving Timer1 and the clip in place, as any
            ' exception here does.
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' These are the same steps as a1_Click, for ID 2; the other cells differ only in the ID.
    ''' </summary>
    Private Sub a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=2")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a3.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=3")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a4.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=4")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a5.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=5")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a6.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=6")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a7.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=7")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a8.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=8")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a9.Click
        Try
            executereader("Select * from H_S_1 where HS=4 AND  ID=9")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
