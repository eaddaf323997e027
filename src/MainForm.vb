''' <summary>
''' Chart window of the forty topics. Mdi's topic handlers set its background to the topic's chart
''' and show it owned by Mdi; when it is already open they swap the image and switch Timer1 on.
''' </summary>
Public Class MainForm

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Values of 1 or more show the form fully opaque, with the chart just set.
            Me.Opacity = 100
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switched on by Mdi's Exit button; the tick closes the chart window.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
