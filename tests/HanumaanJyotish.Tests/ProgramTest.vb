<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each starts on the program's own main form, Mdi, as My.Application shows it,
''' against the SQL Server stand-in that the test command starts, and closes every window after.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend ReadOnly Forms As Hanumaan_Jyotish.My.MyProject.MyForms = Hanumaan_Jyotish.My.MyProject.Forms
    Friend ReadOnly Mdi As Hanumaan_Jyotish.Mdi

    Protected Sub New()
        Mdi = Forms.Mdi
        Mdi.Show()
    End Sub

    ''' <summary>
    ''' Runs one statement on the program's database, its values bound as @p0, @p1 and so on.
    ''' </summary>
    Protected Shared Sub Execute(sql As String, ParamArray values As Object())
        Using con As New SqlConnection(Hanumaan_Jyotish.My.MySettings.Default.HanumaanJyotishConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Pumps the message loop, so that timers tick, until done holds or five seconds pass.
    ''' </summary>
    Protected Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(5)
        While Not done() AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
