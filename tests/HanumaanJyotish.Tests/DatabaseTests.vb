''' <summary>
''' Checks that executereader closes the previous reader before running, that a failing query raises
''' SqlException, and that the next query still reads the seeded row.
''' </summary>
Public Class DatabaseTests
    Inherits ProgramTest

    <Fact>
    Public Sub ExecutereaderClosesTheLastReaderAndAFailingQueryRaisesWithoutStoppingTheNext()
        ' Deleting first lets the insert succeed even when an earlier run left a row with ID 1.
        Execute("DELETE FROM ShlokDtl WHERE ID = @p0", 1)
        Execute("INSERT INTO ShlokDtl (ID, S_Q, Shlok, Dtl) VALUES (@p0, @p1, @p2, @p3)", 1, "first", "verse", "explanation")

        executereader("Select * from ShlokDtl where ID=1")
        Dim first = MyReader
        Assert.Throws(Of SqlException)(Sub() executereader("Select * from NoSuchTable"))
        Assert.True(first.IsClosed)

        executereader("Select * from ShlokDtl where ID=1")
        Assert.True(MyReader.Read())
        Assert.Equal("first", MyReader("S_Q"))
    End Sub
End Class
