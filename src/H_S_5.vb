' Lets the user click one of 48 controls named a1 to a48 and shows, in the parent form's LblDtl
' label, the Ans column of the H_S_1 row with HS=5 and that control's number as ID. Imports
' System.Windows.Forms.Cursor brings the shared Cursor.Clip property into scope, so every bare
' Clip here is the screen-wide cursor clipping rectangle. On load the form closes the other named
' forms, fills the parent's instruction label and starts Timer1, whose ticks keep the mouse
' confined to this form's bounds. Each click handler stops Timer1 and lifts that confinement, and
' FormClosed does the same and blanks the parent's labels. Button1 starts Timer2, whose first tick
' resizes the form through recursion and then closes it.
Imports System.Windows.Forms.Cursor
Public Class H_S_5
    ''' <summary>
    ''' Counter for the Timer2 sequence. It starts at 0, only grows and is never reset, so it is
    ''' both the recursion depth and the lower bound of the inner loop.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Only starts Timer2. The resize-and-close work runs on Timer2's first tick, one interval
    ''' later, not inside this click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Re-applying the clip on every tick keeps the rectangle in step with the form's current
    ''' Location and Size, so moving or resizing the form moves the confinement with it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' While the parent is minimized the clip is lifted instead. It is set again on the
            ' first tick after the parent leaves the minimized state.
            If Mdi.WindowState <> FormWindowState.Minimized Then
                ' For example, a form at (100, 50) sized 640x480 confines the cursor to the
                ' 640x480 area whose top-left corner is (100, 50).
                Clip = New Rectangle(Location.X, Location.Y, Size.Width, Size.Height)
            Else
                Clip = New Rectangle
            End If
        Catch ex As Exception
            ' Errors are shown in a message box and swallowed, the same pattern used by every
            ' handler here. The timer keeps running afterwards.
            MsgBox(ex.Message)
        End Try


    End Sub

 
    Private Sub H_S_5_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Try
            ' Closes the other named forms through their VB default instances. All of the setup
            ' shares one Try, so if any Close throws, the rest of the setup is skipped, including
            ' Timer1 and Timer3.
            MainForm.Close()
            KsnS.Close()
            RamS.Close()
            H_S_2.Close()
            H_S_1.Close()
            ' Repaints the parent right after the closes, before this form writes to the parent's
            ' labels.
            Mdi.Refresh()

            ' From here the cursor clip is active. It stays on until a click handler or FormClosed
            ' turns Timer1 off.
            Timer1.Enabled = True

            ' lblExt is visible only while this form is open, because FormClosed hides it again.
            Mdi.lblExt.Visible = True
            ' This instruction text stays in LblDtl until a click handler replaces it with an Ans
            ' value. Chr(147) is concatenated into the literal rather than typed inline.
            Mdi.LblDtl.Text = "dk;Z dh iwfrZ d¨ ysdj vius iz'u dk mÙkj tkuus ds fy, ¼guqeku th dk /;ku djds½ Åij fn;s x, fdlh ,d d¨" & Chr(147) & "Bd ij fDyd djsaA"

            ' The test is strictly greater than 900. At a width of 1024 the labels sit
            ' middle-centre and middle-right; at 800, or at exactly 900, the Else branch puts them
            ' bottom-centre and top-right.
            If Mdi.Size.Width > 900 Then
                Mdi.LblDtl.TextAlign = ContentAlignment.MiddleCenter
                Mdi.Label1.TextAlign = ContentAlignment.MiddleRight
            Else
                Mdi.LblDtl.TextAlign = ContentAlignment.BottomCenter
                Mdi.Label1.TextAlign = ContentAlignment.TopRight
            End If

            ' Timer3 is started last, so its opacity setting only applies once the label setup
            ' above has succeeded.
            Timer3.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    
    Private Sub H_S_5_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Timer1 is disabled before the clip is cleared. Without this, any further tick would
            ' re-apply the clip to this form's old bounds.
            Timer1.Enabled = False
            ' An empty Rectangle releases the cursor clip, so the mouse can move over the whole
            ' screen again.
            Clip = New Rectangle
            Mdi.lblExt.Visible = False
            ' All three text labels on the parent are blanked, including Label1 and LShlok, whose
            ' text Load never sets. They end up empty whatever set them.
            Mdi.LblDtl.Text = ""
            Mdi.Label1.Text = ""
            Mdi.LShlok.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resizes and closes the form within one tick, by recursing on i rather than waiting for
    ''' further ticks. Trace from i = 0: 41 passes (0 to 40), then i = 1 and a self-call with 40
    ''' passes, then 39 passes at i = 2 and 38 at i = 3. When i reaches 4 the form closes, after 158
    ''' size assignments in all.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            For j As Integer = i To 40
                ' The Point is narrowed to the Size being assigned: X becomes the new Width and is
                ' taken from the current Height, and Y becomes the new Height and is taken from
                ' the current Width. Each pass reads the size the previous pass set.
                Me.Size = New Point(Me.Size.Height - i, Me.Size.Width - i)

            Next
            ' The i = 4 test is the only exit from the recursion. It is checked only after the
            ' loop, so each level finishes all of its passes before deciding.
            i = i + 1
            If i = 4 Then
                Me.Close()

            Else
                ' The self-call passes the same sender and e. Each level has its own Try, so an
                ' exception is reported at the level where it happens, and outer levels carry on
                ' past their call.
                Timer2_Tick(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Timer3 is never disabled in this form, so this handler sets the same value again on every
    ''' tick while the form is open.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' Form.Opacity is a Double from 0 to 1, and WinForms caps larger values at 1. This
            ' assignment therefore leaves the form fully opaque.
            Me.Opacity = 100
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' All 48 handlers aN share this pattern, each querying ID N. The code reads MyReader right
    ''' after executereader runs the fixed SQL, so it relies on that helper leaving its result
    ''' there, and uses the first row, if any.
    ''' </summary>
    Private Sub a40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a40.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=40")
            ' When no row matches, Read returns False and LblDtl keeps whatever it already showed:
            ' either the instruction text or an earlier answer.
            If MyReader.Read Then

                ' Ans is converted to String on assignment. A DBNull value fails that conversion,
                ' so control jumps to the Catch and skips the Timer1 and Clip lines below, leaving
                ' the cursor confined.
                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            ' Timer1 must stop before the clip is cleared. While Timer1 runs, its next tick would
            ' confine the cursor again.
            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a47.Click
        Try
            ' Only the ID differs between handlers. HS=5 is fixed for every query in this form.
            executereader("Select * from H_S_1 where HS=5 AND  ID=47")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a39.Click
        Try
            ' Select * returns every column, but only Ans is read from the row.
            executereader("Select * from H_S_1 where HS=5 AND  ID=39")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a46.Click
        Try
            ' After any successful click the cursor stays free for the rest of this form's life,
            ' because only Load enables Timer1.
            executereader("Select * from H_S_1 where HS=5 AND  ID=46")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a38.Click
        Try
            ' A second click overwrites the first answer in LblDtl. Disabling Timer1 and clearing
            ' Clip again change nothing further.
            executereader("Select * from H_S_1 where HS=5 AND  ID=38")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a45.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=45")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a37.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=37")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a44.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=44")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a36.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=36")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a43.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=43")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a35.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=35")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a42.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=42")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a34.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=34")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a41.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=41")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub a33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a33.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=33")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The handlers are not in numeric order in this file. The Handles clause, not the position,
    ''' binds each one to its control.
    ''' </summary>
    Private Sub a32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a32.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=32")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a24.Click
        Try
            ' The ID literal matches the number in the control name, 24 here. Renaming the control
            ' does not change this query unless the literal is edited too.
            executereader("Select * from H_S_1 where HS=5 AND  ID=24")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a31.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=31")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a23.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=23")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a30.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=30")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a22.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=22")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a29.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=29")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a21.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=21")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a28.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=28")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a20.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=20")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a27.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=27")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a19.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=19")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a26.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=26")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a18.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=18")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a25.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=25")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a17.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=17")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a16.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=16")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a15.Click
        Try
            ' The query contains an extra space before ID, which SQL ignores. The row selected
            ' depends only on the HS and ID values.
            executereader("Select * from H_S_1 where HS=5 AND  ID=15")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a14.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=14")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a13.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=13")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a12.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=12")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a11.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=11")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a10.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=10")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a9.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=9")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a8.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=8")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a7.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=7")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a6.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=6")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a3.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=3")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=2")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.Click
        Try
            ' Same lookup for the lowest ID, 1.
            executereader("Select * from H_S_1 where HS=5 AND  ID=1")

            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If

            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a48.Click
        Try
            ' The highest ID in this form is 48. IDs 1 to 48 each have exactly one handler here.
            executereader("Select * from H_S_1 where HS=5 AND  ID=48")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If
            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a4.Click
        Try
            executereader("Select * from H_S_1 where HS=5 AND  ID=4")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If
            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a5.Click
        Try
            ' After an answer the form stays open. Closing it runs FormClosed, which blanks LblDtl
            ' and the other parent labels again.
            executereader("Select * from H_S_1 where HS=5 AND  ID=5")
            If MyReader.Read Then

                Mdi.LblDtl.Text = MyReader("Ans")

            End If
            Timer1.Enabled = False
            Clip = New Rectangle
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
