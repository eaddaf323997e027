''' <summary>
''' Shows a form of answer buttons that each look up one answer text and show it in LblDtl on the
''' Mdi form. On load it closes several other forms, writes an instruction into LblDtl and starts
''' Timer1, whose every tick confines the mouse cursor to this form's rectangle until an answer is
''' chosen. Each aN click handler queries table H_S_1 for HS=1 and ID=N, with N running from 1 to
''' 49, copies the Ans column when a row comes back, then stops Timer1 and releases the cursor.
''' Button50 starts Timer3, whose tick closes the form, and FormClosed undoes what Load set on Mdi.
''' </summary>
Public Class H_S_1
    ''' <summary>
    ''' The button does not close the form itself; it only starts Timer3, so Close runs on Timer3's
    ''' first tick, after this click has finished, with the delay set by Timer3's Interval.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs on every Timer1 tick while Timer1 is enabled, from Load until an answer handler or
    ''' FormClosed turns it off, and re-applies the cursor clip each time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) _
     Handles Timer1.Tick
        Try
            ' While the Mdi form is minimized the clip is cleared instead, so the cursor is not
            ' held inside a window the user cannot see; once Mdi is restored, the next tick
            ' confines it again.
            If Mdi.WindowState <> FormWindowState.Minimized Then
                With Me
                    ' The rectangle is rebuilt from the form's current Location and Size on each
                    ' tick, so moving or resizing the form moves the clip with it; for example,
                    ' Location (100, 50) and Size 400 by 300 give a rectangle spanning x 100 to
                    ' 500 and y 50 to 350.
                    Cursor.Clip = New Rectangle(.Location.X, .Location.Y, .Size.Width, .Size.Height)
                End With
            Else
                Cursor.Clip = New Rectangle
            End If
        Catch ex As Exception
            ' A failure is reported for that tick only; Timer1 stays enabled, so the next tick
            ' runs the same steps again.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub H_S_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The other forms are closed before any timer starts.
            MainForm.Close()
            KsnS.Close()
            RamS.Close()
            H_S_2.Close()
            ' Mdi is repainted after the other forms close and before its labels are changed
            ' below.
            Mdi.Refresh()
            ' Starting Timer1 begins trapping the cursor inside this form; an answer click or
            ' closing the form is what releases it.
            Timer1.Enabled = True
            ' lblExt is shown only while this form is open; FormClosed hides it again.
            Mdi.lblExt.Visible = True
            ' Timer2 drives the Opacity setting in Timer2_Tick.
            Timer2.Enabled = True
            ' This instruction stays in LblDtl until an answer handler with a matching row
            ' overwrites it, and FormClosed clears it. Chr(147) is joined into the middle of the
            ' string.
            Mdi.LblDtl.Text = "dk;Z dh iwfrZ d¨ ysdj vius iz'u dk mÙkj tkuus ds fy, ¼guqeku th dk /;ku djds½ Åij fn;s x, fdlh ,d d¨" & Chr(147) & "Bd ij fDyd djsaA"
            ' The width test picks the label layout: a Mdi width of 1024 gives MiddleCenter and
            ' MiddleRight, while 800, or exactly 900, falls to the Else branch and gives
            ' BottomCenter and TopRight.
            If (Mdi.Size.Width > 900) Then
                Mdi.LblDtl.TextAlign = ContentAlignment.MiddleCenter
                ' Only Label1's alignment is set here; its text is left untouched by this form
                ' until FormClosed clears it.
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
    ''' Timer2 is never disabled in this class, so this handler keeps running on every Timer2 tick
    ''' while the form is open.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles Timer2.Tick
        Try
            ' Form.Opacity is clamped to the range 0 to 1, so assigning 100 leaves the form fully
            ' opaque.
            Me.Opacity = 100
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the Load changes on Mdi whether or not an answer was shown, so Mdi returns to blank
    ''' labels and a hidden lblExt.
    ''' </summary>
    Private Sub H_S_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Timer1 is stopped before the clip is cleared; otherwise a tick still queued could
            ' set the clip back to a rectangle for a form that no longer exists.
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
            Mdi.lblExt.Visible = False
            Mdi.LblDtl.Text = ""
            Mdi.Label1.Text = ""
            ' LShlok is cleared here even though this form never writes to it.
            Mdi.LShlok.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pattern shared by each answer handler: run a fixed query, show the first row's Ans, then
    ''' stop Timer1 and free the cursor.
    ''' </summary>
    Private Sub a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.Click
        Try
            ' The query text is a fixed literal; HS=1 and ID=2 pick the record for button a2, so
            ' the row in H_S_1 decides what this button shows.
            executereader("Select * from H_S_1 where HS=1 AND  ID=2")
            ' MyReader is read right after executereader, so this relies on that call leaving the
            ' new query's result in MyReader. Only the first row is used; any further rows with
            ' the same HS and ID are ignored.
            If MyReader.Read Then
                ' If no row matches, Read returns False and LblDtl keeps whatever it showed
                ' before, the load instruction or an earlier answer, yet the steps below still
                ' stop Timer1 and free the cursor.
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            ' Stopping Timer1 comes before clearing the clip because a running Timer1 would set
            ' Cursor.Clip back to the form rectangle on its next tick.
            Timer1.Enabled = False
            ' An empty Rectangle removes the clip, so after the first answer click the mouse may
            ' leave this form while the form stays open.
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            ' If the query or the read throws, the message is shown and the two lines that stop
            ' Timer1 and free the cursor are skipped, so the cursor stays confined until a later
            ' click succeeds or the form closes.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a11.Click
        Try
            ' Button a11 sends ID=11; a row with HS=1 and ID=11 puts its Ans into LblDtl.
            executereader("Select * from H_S_1 where HS=1 AND  ID=11")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a18.Click
        Try
            ' Clicking several buttons in turn is allowed: each successful read overwrites LblDtl
            ' with the newest answer.
            executereader("Select * from H_S_1 where HS=1 AND  ID=18")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            ' After the first answer Timer1 is already off, so this assignment changes nothing on
            ' later clicks.
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a28.Click
        Try
            ' Control name and ID always match in this form: aN asks for ID=N, here N is 28.
            executereader("Select * from H_S_1 where HS=1 AND  ID=28")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a39.Click
        Try
            ' Clicking the same button again runs the query again rather than reusing the earlier
            ' Ans.
            executereader("Select * from H_S_1 where HS=1 AND  ID=39")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a44.Click
        Try
            ' HS=1 is fixed in each handler of this form, so rows of H_S_1 with any other HS value
            ' are never read here.
            executereader("Select * from H_S_1 where HS=1 AND  ID=44")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a7.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=7")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a5.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=5")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a17.Click
        Try
            ' An answer row for ID=17 must exist for this button to change LblDtl; a missing row
            ' leaves the label as it was without any message.
            executereader("Select * from H_S_1 where HS=1 AND  ID=17")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a14.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=14")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a27.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=27")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a40.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=40")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a10.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=10")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a26.Click
        Try
            ' Because only the ID literal differs between handlers, giving a button a different
            ' answer means changing this number or the Ans stored for that row.
            executereader("Select * from H_S_1 where HS=1 AND  ID=26")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a46.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=46")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a33.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=33")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a25.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=25")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a34.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=34")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a45.Click
        Try
            ' The Ans value is assigned straight to the label's Text, so whatever that column
            ' holds for ID=45 is what the user sees.
            executereader("Select * from H_S_1 where HS=1 AND  ID=45")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a29.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=29")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a3.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=3")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a16.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=16")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a31.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=31")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a8.Click
        Try
            ' Freeing the cursor here does not close the form; only Button50, through Timer3, or
            ' some other close path ends it.
            executereader("Select * from H_S_1 where HS=1 AND  ID=8")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a24.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=24")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a37.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=37")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a13.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=13")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a47.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=47")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a20.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=20")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a36.Click
        Try
            ' The read comes before Timer1 is stopped, so while the query runs the cursor is still
            ' confined.
            executereader("Select * from H_S_1 where HS=1 AND  ID=36")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a19.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=19")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a41.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=41")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a38.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=38")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a6.Click
        Try
            ' For ID=6, as for every other button, the query's first matching row decides the
            ' answer.
            executereader("Select * from H_S_1 where HS=1 AND  ID=6")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a42.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=42")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a49.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=49")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a4.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=4")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a22.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=22")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a12.Click
        Try
            ' A click arriving after the Mdi form was minimized still runs the query and clears
            ' the clip; Timer1 had already cleared it while minimized.
            executereader("Select * from H_S_1 where HS=1 AND  ID=12")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a30.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=30")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a43.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=43")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a35.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=35")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a21.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=21")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a48.Click
        Try
            ' ID=48 is one of the IDs from 1 to 49 served by this form; an ID outside that range
            ' is never queried here.
            executereader("Select * from H_S_1 where HS=1 AND  ID=48")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a15.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=15")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a32.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=32")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a23.Click
        Try
            executereader("Select * from H_S_1 where HS=1 AND  ID=23")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.Click
        Try
            ' ID=1 is the lowest ID queried; the handlers are declared in no numeric order, so
            ' find a button's handler by its name rather than its position.
            executereader("Select * from H_S_1 where HS=1 AND  ID=1")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a9.Click
        Try
            ' ID=9 is read the same way; no handler in this form writes to H_S_1, they only read
            ' from it.
            executereader("Select * from H_S_1 where HS=1 AND  ID=9")
            If MyReader.Read Then
                Mdi.LblDtl.Text = MyReader("Ans")
            End If
            Timer1.Enabled = False
            Cursor.Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Closing is done here rather than in Button50's click so the close happens on a later timer
    ''' tick instead of inside the button's own event.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Close raises FormClosed, which stops Timer1, releases the cursor and clears the Mdi
            ' labels set during this form's life.
            Close()
        Catch ex As Exception
            ' If Close throws, the form stays open and Timer3 stays enabled, so its next tick
            ' calls Close again.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
