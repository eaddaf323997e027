''' <summary>
''' A form that closes several other forms when it loads, then shows a row of buttons. Each button
''' looks up one stored answer and shows it in a label on the Mdi form. While it is open, Timer1
''' keeps the mouse cursor confined to the form's rectangle, and it does so only while Mdi is not
''' minimized. Any answer button, or closing the form, stops Timer1 and lifts the confinement. Every
''' answer handler reads the shared MyReader right after executereader fills it, so the two calls
''' must stay in that order. Button1 starts Timer2, whose handler shrinks the form in nested calls
''' and then closes it.
''' </summary>
Public Class H_S_2
    ''' <summary>
    ''' Counter used only by Timer2_Tick. It starts at 0, each nested call adds one, and it is never
    ''' reset, so after the close sequence it stays at 4.
    ''' </summary>
    Dim i As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only enables the shrink-and-close sequence; the work happens on the next Timer2 tick.
        Me.Timer2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The clip is set again on every tick, so it follows the form if it moves or resizes.
            ' When Mdi is minimized the cursor is released instead, so the user is not trapped.
            If Mdi.WindowState <> FormWindowState.Minimized Then
                ' The rectangle uses the form's Location and Size as they are, so it covers
                ' exactly the form's current bounds.
                Cursor.Clip = New Rectangle(Me.Location.X, Me.Location.Y, Me.Size.Width, Me.Size.Height)
            Else
                ' An empty rectangle tells Cursor.Clip to remove any clipping, so the cursor can
                ' move over the whole screen again.
                Cursor.Clip = New Rectangle(0, 0, 0, 0)
            End If
        Catch ex As Exception
            ' Exceptions are only shown, so a failure here leaves the timer running and fires
            ' again on the next tick.
            MsgBox(ex.Message)
        End Try
    End Sub
 
    Private Sub H_S_2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Closes the other forms first, so only this one is left alongside Mdi.
            MainForm.Close()
            KsnS.Close()
            RamS.Close()

            H_S_1.Close()

            Mdi.Refresh()

            ' Cursor confinement starts only after the other forms are closed and the Mdi form is
            ' repainted.
            Me.Timer1.Enabled = True
            Mdi.lblExt.Visible = True
            ' Sets the instruction text, joined with a character code. This text stays visible
            ' until an answer button replaces it or the form closes.
            Mdi.LblDtl.Text = "dk;Z dh iwfrZ d¨ ysdj vius iz'u dk mÙkj tkuus ds fy, ¼guqeku th dk /;ku djds½ Åij fn;s x, fdlh ,d d¨" & Chr(147) & "Bd ij fDyd djsaA"
            ' Picks a layout from Mdi's width. A width of 1024 is over 900, so both labels are
            ' centered vertically. A width of exactly 900 takes the Else branch, which puts LblDtl
            ' at the bottom and Label1 at the top.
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

    Private Sub H_S_2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The timer must stop before the clip is cleared; otherwise a pending tick could
            ' confine the cursor again to a form that is gone.
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
            ' Undoes what Load set on Mdi and also clears Label1 and LShlok, so no text from this
            ' form is left on the shared Mdi labels.
            Mdi.lblExt.Visible = False
            Mdi.LblDtl.Text = ""
            Mdi.Label1.Text = ""
            Mdi.LShlok.Text = ""


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Each pass sets the size from the current height minus i and the current width minus
            ' i, in that order. With i at 0 the first round of 41 passes does not reduce either
            ' value; with i at 1 the next round of 40 passes takes 1 off each value on every pass.
            For k = i To 40
                Me.Size = New Point(Me.Size.Height - i, Me.Size.Width - i)
            Next
            ' i works as the depth of the nested calls: 0, 1, 2 and 3 each run the loop, and the
            ' step that raises i to 4 closes the form.
            i = i + 1
            If i = 4 Then
                Me.Close()
            Else
                ' Calls itself directly instead of waiting for the next tick, so the whole shrink
                ' sequence and the close happen within a single Timer2 tick.
                Timer2_Tick(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One of twenty near-identical handlers. Each is bound to one button and fixed to one ID from
    ''' 11 to 30, always with HS=2.
    ''' </summary>
    Private Sub a26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a26.Click
        Try
            ' executereader is expected to leave its result in the shared MyReader, which the next
            ' line reads; the query text is fixed, with no user input.
            executereader("Select * from H_S_1 where HS=2 AND  ID=26")
            ' Only the first matching row is used. If there is no row, the label keeps the
            ' instruction text set in Load.
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            ' Stops confinement whether or not a row was found. If the query or the read of Ans
            ' throws, control jumps to Catch before this line, so the cursor stays confined.
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a27.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=27")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a28.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=28")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a29.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=29")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a30.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=30")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the other handlers, with the ID fixed at 21. The buttons are declared out of
    ''' numeric order, which does not change which ID each one reads.
    ''' </summary>
    Private Sub a21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a21.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=21")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a22.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=22")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a23.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=23")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a24.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=24")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a16.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=16")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a25.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=25")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a15.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=15")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            ' Releasing the cursor here lets the user leave the form after reading an answer.
            ' Timer1 is not turned back on, so later clicks on other buttons only change the text.
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a18.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=18")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a19.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=19")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a20.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=20")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a11.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=11")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a12.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=12")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A13 and A14 are capitalized differently from the other buttons. The Handles clause must
    ''' match the control's declared name, which is why they differ here.
    ''' </summary>
    Private Sub A13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A13.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=13")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub A14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A14.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=14")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the twenty handlers; ID 17 completes the range 11 to 30. Adding a button means
    ''' copying this pattern with a new Handles target and ID.
    ''' </summary>
    Private Sub a17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a17.Click
        Try
            executereader("Select * from H_S_1 where HS=2 AND  ID=17")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle(0, 0, 0, 0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
