Public Class H_S_3
    ''' <summary>
    ''' Counts the shrink passes made by Timer2_Tick. It starts at 0 and is never reset, so the
    ''' close sequence runs from a fresh count only once per form instance.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Starts the shrink-and-close sequence in Timer2_Tick rather than closing the form at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' While the Mdi window is visible, the cursor is confined to this form's bounds, so
            ' the user has to stay on the choice buttons until they pick one.
            If Mdi.WindowState <> FormWindowState.Minimized Then
                Cursor.Clip = New Rectangle(Me.Location.X, Me.Location.Y, Me.Size.Width, Me.Size.Height)
            Else
                ' An empty rectangle releases the clip, so a minimized Mdi does not leave the
                ' cursor trapped.
                Cursor.Clip = New Rectangle
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub H_S_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Closes the other screens first, so that only this form is active against the shared
            ' Mdi labels.
            MainForm.Close()
            KsnS.Close()
            RamS.Close()
            H_S_2.Close()
            H_S_1.Close()
            Mdi.Refresh()

            ' Turns on cursor confinement, which Timer1_Tick reapplies on every tick so it follows
            ' the form if it moves.
            Me.Timer1.Enabled = True
            Mdi.lblExt.Visible = True
            Mdi.LblDtl.Text = "dk;Z dh iwfrZ d¨ ysdj vius iz'u dk mÙkj tkuus ds fy, ¼guqeku th dk /;ku djds½ Åij fn;s x, fdlh ,d d¨" & Chr(147) & "Bd ij fDyd djsaA"

            ' Wide Mdi windows (over 900 pixels) center the prompt; narrower ones push it to the
            ' bottom so it stays clear of the form.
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

    ''' <summary>
    ''' Reverses what Load set up: it stops confinement, releases the cursor and clears the Mdi
    ''' labels so the next screen starts blank.
    ''' </summary>
    Private Sub H_S_3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
            Mdi.lblExt.Visible = False
            Mdi.LblDtl.Text = ""
            Mdi.Label1.Text = ""
            Mdi.LShlok.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One tick recurses until the form closes. Call 0 makes 41 assignments subtracting 0, then i
    ''' becomes 1. Calls 1, 2 and 3 make 40, 39 and 38 assignments, each subtracting i from the
    ''' current height and width. After call 3, i reaches 4 and the form closes.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            For aa As Integer = i To 40
                Me.Size = New Point(Me.Size.Height - i, Me.Size.Width - i)
            Next
            i = i + 1
            If i = 4 Then
                Me.Close()
            Else
                ' The recursion happens inside the same tick, so the whole sequence completes
                ' before the tick returns.
                Call Timer2_Tick(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.Click
        Try
            ' Each answer button asks for the row with HS=3 and its own ID, here 2. The result is
            ' read through the shared MyReader that executereader prepares.
            executereader("Select * from H_S_1 where HS=3 AND  ID=2")
            ' Only the first matching row is used. If there is none, LblDtl keeps the prompt.
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            ' Once an answer is shown, confinement stops and the cursor is freed so the user can
            ' leave the screen.
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub A7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click
        Try
            ' Same lookup as a2_Click, with ID 7.
            executereader("Select * from H_S_1 where HS=3 AND  ID=7")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click
        Try
            ' Same lookup, with ID 3.
            executereader("Select * from H_S_1 where HS=3 AND  ID=3")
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
            ' Same lookup, with ID 4.
            executereader("Select * from H_S_1 where HS=3 AND  ID=4")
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
            ' Same lookup, with ID 9.
            executereader("Select * from H_S_1 where HS=3 AND  ID=9")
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
            ' Same lookup, with ID 5.
            executereader("Select * from H_S_1 where HS=3 AND  ID=5")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Me.Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.Click
        Try
            ' Same lookup, with ID 1.
            executereader("Select * from H_S_1 where HS=3 AND  ID=1")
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
            ' Same lookup, with ID 6.
            executereader("Select * from H_S_1 where HS=3 AND  ID=6")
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
            ' Same lookup, with ID 8. As in the other handlers, releasing the clip must follow
            ' disabling Timer1, or the next tick would clip the cursor again.
            executereader("Select * from H_S_1 where HS=3 AND  ID=8")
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
