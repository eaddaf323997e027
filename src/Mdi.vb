' Runs a selection screen that shows one database record at a time and opens companion forms. Each
' of forty buttons writes its grid position (1 to 40) into Label2 and makes sure MainForm is
' showing with a matching background image. It then runs a fixed single-row query and copies that
' row's S_Q, Shlok and Dtl fields into three labels, with the row's ID kept in Label3. Every menu
' handler first calls cls to close MainForm, RamS, KsnS and the five H_S forms, and then shows
' exactly one of them owned by this form. Button1 closes two forms directly and, for the other
' six, only switches on their timers.
Imports System.Data.SqlClient
''' <summary>
''' Label2 and Label3 are this form's only record of the current selection: Label2 holds the
''' button's grid position as text, and Label3 holds the ID of the row that was queried. Anything
''' that needs the current selection has to read it back from these labels.
''' </summary>
Public Class Mdi
    ''' <summary>
    ''' Picks one of two fixed layouts from the form's width at load time only, so resizing the form
    ''' later never switches between them.
    ''' </summary>
    Private Sub Mdi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The test is strictly greater than 900. A width of 1024 takes the large layout, while 900
        ' or 800 takes the compact one.
        If Me.Size.Width > 900 Then
            ' If the font family is not installed, the Font constructor falls back to a default
            ' family instead of throwing, so loading still succeeds. The final argument 0 is the
            ' GDI character set.
            LShlok.Font = New Font("FS Hindi", 14.5!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 0)
            Label1.Font = New Font("FS Hindi", 17.5!, FontStyle.Regular, GraphicsUnit.Point, 0)
            ' These splitter distances are fixed pixel values. In the compact layout they shrink
            ' from 361 and 343 to 253 and 289, so a change to one layout's sizes does not carry
            ' over to the other.
            Me.SplitContainer4.SplitterDistance = 361
            Me.SplitContainer2.SplitterDistance = 343
            ' Both branches set the same alignment. Only the fonts and splitter distances differ
            ' between the two layouts.
            LShlok.TextAlign = ContentAlignment.TopLeft
        Else
            LShlok.Font = New Font("FS Hindi", 11.8!, FontStyle.Italic, GraphicsUnit.Point, 0)
            Label1.Font = New Font("FS Hindi", 14.5!, FontStyle.Regular, GraphicsUnit.Point, 0)
            Me.SplitContainer4.SplitterDistance = 253
            Me.SplitContainer2.SplitterDistance = 289
            LShlok.TextAlign = ContentAlignment.TopLeft
        End If
    End Sub
    ''' <summary>
    ''' Handles the first button (position 1), which shows row 38 and resource c38. The other
    ''' thirty-nine handlers repeat this body exactly and differ only in three constants: the
    ''' position written to Label2, the ID in the query and Label3, and the resource named c plus
    ''' that same ID. Across all forty handlers the positions 1 to 40 and the IDs 1 to 40 are each
    ''' used exactly once. Keep both sets one-to-one when adding or changing a button.
    ''' </summary>
    Private Sub A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click
        ' One Try covers the whole sequence. A failure at any step stops the remaining steps, but
        ' everything assigned before it keeps its new value.
        Try
            ' Label2 is set before anything that can fail. If the query then throws, Label2 shows
            ' the new position while Label3 and the text labels still describe the previous
            ' selection.
            Label2.Text = "1"
            ' When MainForm is already on screen, this handler only turns on its Timer1 and swaps
            ' its background. The form is not shown a second time.
            If MainForm.Visible = True Then
                ' Timer1 is enabled only in this branch. A first-time Show in the Else branch
                ' leaves the timer in whatever state MainForm already has.
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c38
                Me.BringToFront()
            Else
                ' The background image is assigned before Show, so the form appears with the
                ' chosen image rather than switching to it after appearing.
                MainForm.BackgroundImage = My.Resources.c38
                ' Showing MainForm with this form as owner ties it to this form: it is minimized
                ' and closed together with this form.
                MainForm.Show(Me)
                Me.BringToFront()
            End If

            ' The ID is a literal in the SQL text, not a parameter. The code then reads the shared
            ' MyReader, so it relies on executereader leaving MyReader holding this query's
            ' result.
            executereader("Select * from ShlokDtl where ID=38")
            ' Label3 is set only after executereader returns. It therefore changes only when the
            ' query call itself did not throw.
            Label3.Text = "38"
            ' Only the first row is read. If no row has ID 38, Read returns False and the three
            ' text labels keep the previous record's text while Label2 and Label3 already show the
            ' new selection.
            If MyReader.Read Then
                ' The fixed suffix " ¢" is appended to the S_Q value each time, so Label1 always
                ' ends with it after a successful read.
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            ' Any failure, whether in showing MainForm, running the query or reading a field, is
            ' reported only as a message box. The handler then returns normally with the labels
            ' partly updated.
            MsgBox(Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Position 2, row ID 3, resource c3. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click
        Try
            Label2.Text = "2"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c3
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c3
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=3")
            Label3.Text = "3"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Position 3, row ID 14, resource c14. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click
        Try
            Label2.Text = "3"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c14
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c14
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=14")
            Label3.Text = "14"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Position 4, row ID 36, resource c36. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click
        Try
            Label2.Text = "4"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c36
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c36
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=36")
            Label3.Text = "36"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Position 5, row ID 4, resource c4. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click
        Try
            Label2.Text = "5"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c4
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c4
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=4")
            Label3.Text = "4"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Position 6, row ID 22, resource c22. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.Click

        Try
            Label2.Text = "6"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c22
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c22
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=22")
            Label3.Text = "22"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 7, row ID 23, resource c23. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click

        Try
            Label2.Text = "7"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c23
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c23
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=23")
            Label3.Text = "23"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 8, row ID 25, resource c25. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.Click

        Try
            Label2.Text = "8"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c25
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c25
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=25")
            Label3.Text = "25"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 9, row ID 17, resource c17. The body is the same as the first handler's.
    ''' </summary>
    Private Sub A9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.Click
        Try
            Label2.Text = "9"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c17
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c17
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=17")
            Label3.Text = "17"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 10, row ID 11, resource c11. This handler ends the A buttons, which cover positions
    ''' 1 to 10.
    ''' </summary>
    Private Sub A10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.Click

        Try
            Label2.Text = "10"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c11
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c11
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=11")
            Label3.Text = "11"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 11, row ID 30, resource c30. The B buttons continue the numbering at 11, so Label2
    ''' is the button's number plus 10.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click

        Try
            Label2.Text = "11"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c30
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c30
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=30")
            Label3.Text = "30"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 12, row ID 12, resource c12. This is one of the few buttons whose position equals
    ''' its row ID.
    ''' </summary>
    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click

        Try
            Label2.Text = "12"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c12
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c12
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=12")
            Label3.Text = "12"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 13, row ID 24, resource c24. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click

        Try
            Label2.Text = "13"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c24
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c24
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=24")
            Label3.Text = "24"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 14, row ID 26, resource c26. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click

        Try
            Label2.Text = "14"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c26
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c26
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=26")
            Label3.Text = "26"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 15, row ID 29, resource c29. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5.Click

        Try
            Label2.Text = "15"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c29
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c29
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=29")
            Label3.Text = "29"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 16, row ID 10, resource c10. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B6.Click

        Try
            Label2.Text = "16"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c10
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c10
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=10")
            Label3.Text = "10"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 17, row ID 8, resource c8. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B7.Click

        Try
            Label2.Text = "17"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c8
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c8
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=8")
            Label3.Text = "8"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 18, row ID 7, resource c7. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B8.Click

        Try
            Label2.Text = "18"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c7
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c7
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=7")
            Label3.Text = "7"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 19, row ID 5, resource c5. The body is the same as the first handler's.
    ''' </summary>
    Private Sub B9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B9.Click

        Try
            Label2.Text = "19"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c5
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c5
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=5")
            Label3.Text = "5"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 20, row ID 28, resource c28. This handler ends the B buttons at positions 11 to 20.
    ''' </summary>
    Private Sub B10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B10.Click

        Try
            Label2.Text = "20"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c28
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c28
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=28")
            Label3.Text = "28"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 21, row ID 21, resource c21. The C buttons add 20 to their number for Label2; for
    ''' example, C1 gives 21.
    ''' </summary>
    Private Sub c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1.Click

        Try
            Label2.Text = "21"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c21
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c21
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=21")
            Label3.Text = "21"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 22, row ID 13, resource c13. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2.Click

        Try
            Label2.Text = "22"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c13
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c13
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=13")
            Label3.Text = "13"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 23, row ID 2, resource c2. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C3.Click
        Try
            Label2.Text = "23"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c2
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c2
                MainForm.Show(Me)
                Me.BringToFront()
            End If

            executereader("Select * from ShlokDtl where ID=2")
            Label3.Text = "2"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 24, row ID 31, resource c31. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C4.Click

        Try
            Label2.Text = "24"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c31
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c31
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=31")
            Label3.Text = "31"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 25, row ID 39, resource c39. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C5.Click

        Try
            Label2.Text = "25"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c39
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c39
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=39")
            Label3.Text = "39"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 26, row ID 37, resource c37. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C6.Click

        Try
            Label2.Text = "26"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c37
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c37
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=37")
            Label3.Text = "37"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 27, row ID 1, resource c1. This is the button that shows the lowest row ID.
    ''' </summary>
    Private Sub c7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C7.Click

        Try
            Label2.Text = "27"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c1
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c1
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=1")
            Label3.Text = "1"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 28, row ID 20, resource c20. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C8.Click

        Try
            Label2.Text = "28"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c20
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c20
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=20")
            Label3.Text = "20"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 29, row ID 35, resource c35. The body is the same as the first handler's.
    ''' </summary>
    Private Sub c9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C9.Click

        Try
            Label2.Text = "29"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c35
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c35
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=35")
            Label3.Text = "35"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 30, row ID 19, resource c19. This handler ends the C buttons at positions 21 to 30.
    ''' </summary>
    Private Sub c10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C10.Click

        Try
            Label2.Text = "30"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c19
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c19
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=19")
            Label3.Text = "19"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 31, row ID 34, resource c34. The D buttons add 30 to their number for Label2.
    ''' </summary>
    Private Sub d1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D1.Click

        Try
            Label2.Text = "31"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c34
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c34
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=34")
            Label3.Text = "34"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 32, row ID 6, resource c6. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D2.Click

        Try
            Label2.Text = "32"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c6
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c6
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=6")
            Label3.Text = "6"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 33, row ID 9, resource c9. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D3.Click

        Try
            Label2.Text = "33"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c9
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c9
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=9")
            Label3.Text = "9"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 34, row ID 18, resource c18. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D4.Click

        Try
            Label2.Text = "34"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c18
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c18
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=18")
            Label3.Text = "18"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 35, row ID 27, resource c27. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D5.Click
        Try
            Label2.Text = "35"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c27
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c27
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=27")
            Label3.Text = "27"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 36, row ID 40, resource c40. This is the button that shows the highest row ID.
    ''' </summary>
    Private Sub d6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D6.Click

        Try
            Label2.Text = "36"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c40
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c40
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=40")
            Label3.Text = "40"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Position 37, row ID 15, resource c15. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D7.Click

        Try
            Label2.Text = "37"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c15
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c15
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=15")
            Label3.Text = "15"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 38, row ID 16, resource c16. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D8.Click

        Try
            Label2.Text = "38"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c16
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c16
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=16")
            Label3.Text = "16"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 39, row ID 32, resource c32. The body is the same as the first handler's.
    ''' </summary>
    Private Sub d9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D9.Click

        Try
            Label2.Text = "39"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c32
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c32
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=32")
            Label3.Text = "32"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Position 40, row ID 33, resource c33. This is the last of the forty selection buttons.
    ''' </summary>
    Private Sub d10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D10.Click

        Try
            Label2.Text = "40"
            If MainForm.Visible = True Then
                MainForm.Timer1.Enabled = True
                MainForm.BackgroundImage = My.Resources.c33
                Me.BringToFront()
            Else
                MainForm.BackgroundImage = My.Resources.c33
                MainForm.Show(Me)
                Me.BringToFront()
            End If
            executereader("Select * from ShlokDtl where ID=33")
            Label3.Text = "33"
            If MyReader.Read Then
                Label1.Text = MyReader("S_Q") + " ¢"
                LShlok.Text = MyReader("Shlok")
                LblDtl.Text = MyReader("Dtl")
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike cls, this handler closes only RamS and KsnS directly. For MainForm and the five H_S
    ''' forms it only enables a timer, so whatever happens to those forms is left to their own tick
    ''' handlers. Nothing here is inside a Try, so an exception propagates out of the click handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MainForm.Timer2.Enabled = True

        ' These two closes run after MainForm's Timer2 is enabled. A close that throws stops the
        ' remaining timer assignments.
        RamS.Close()
        KsnS.Close()
        ' H_S_1 is driven through Timer3 while H_S_2 to H_S_5 use Timer2, so check each form's own
        ' timer when changing this sequence.
        H_S_1.Timer3.Enabled = True
        H_S_2.Timer2.Enabled = True
        H_S_3.Timer2.Enabled = True
        H_S_4.Timer2.Enabled = True
        H_S_5.Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Opens RamS as the only open companion form. The same three steps, cls then Refresh then
    ''' Show, are used by every menu handler below.
    ''' </summary>
    Private Sub RamShalakaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            ' cls runs first so that MainForm and every companion form are closed before the new
            ' one appears. This leaves one companion form open at a time.
            cls()
            ' Refresh repaints this form at once, so the area uncovered by the closed forms is
            ' redrawn before the new form is shown.
            Me.Refresh()
            ' Showing RamS with this form as owner means it is minimized and closed together with
            ' this form.
            RamS.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    Private Sub lblExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            MainForm.Timer2.Enabled = True
            RamS.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same sequence as the RamS menu item, but the form opened is KsnS.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Try
            cls()
            Me.Refresh()
            KsnS.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes everything through cls, then opens H_S_1 owned by this form.
    ''' </summary>
    Private Sub PØ1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PØ1ToolStripMenuItem.Click
        Try
            cls()
            Me.Refresh()
            H_S_1.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes everything through cls, then opens H_S_2 owned by this form.
    ''' </summary>
    Private Sub PØ2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PØ2ToolStripMenuItem.Click
        Try
            cls()
            Me.Refresh()
            H_S_2.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes MainForm, RamS, KsnS and H_S_1 to H_S_5 in that order, and is called at the start of
    ''' every menu handler.
    ''' </summary>
    Private Sub cls()
        Try
            ' All eight closes share one Try. If one throws, the forms after it in this list stay
            ' open, a message box is shown, and the caller still goes on to show its form.
            MainForm.Close()
            RamS.Close()
            KsnS.Close()
            H_S_1.Close()
            H_S_2.Close()
            H_S_3.Close()
            H_S_4.Close()
            H_S_5.Close()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes everything through cls, then opens H_S_3 owned by this form.
    ''' </summary>
    Private Sub PØ3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PØ3ToolStripMenuItem.Click
        Try
            cls()
            Me.Refresh()
            H_S_3.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes everything through cls, then opens H_S_4 owned by this form.
    ''' </summary>
    Private Sub PØ4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PØ4ToolStripMenuItem.Click
        Try
            cls()
            Me.Refresh()
            H_S_4.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes everything through cls, then opens H_S_5 owned by this form. If cls or Show fails,
    ''' the message box is the only report.
    ''' </summary>
    Private Sub PØ5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PØ5ToolStripMenuItem.Click
        Try
            cls()
            Me.Refresh()
            H_S_5.Show(Me)
            Me.BringToFront()
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
End Class
