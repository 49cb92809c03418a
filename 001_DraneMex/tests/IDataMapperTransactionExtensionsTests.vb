''' <summary>
''' The recording transaction logs Commit and Rollback in call order, and it can be set to throw
''' from Commit. The tests fix that TryCommit calls Commit once with no rollback when it succeeds.
''' When Commit fails, TryCommit calls Rollback after the failed Commit and rethrows the very same
''' exception instance rather than wrapping it.
''' </summary>
Public Class IDataMapperTransactionExtensionsTests
    Private Class OpnameTransactie
        Implements ITransaction
        Public ReadOnly Aanroepen As New List(Of String)
        Public CommitFout As Exception

        Public Sub Commit() Implements ITransaction.Commit
            Aanroepen.Add("Commit")
            If CommitFout IsNot Nothing Then Throw CommitFout
        End Sub

        Public Sub Rollback() Implements ITransaction.Rollback
            Aanroepen.Add("Rollback")
        End Sub
    End Class

    <Fact>
    Public Sub TryCommit_CommitsWithoutRollback()
        Dim t As New OpnameTransactie()
        t.TryCommit()
        Assert.Equal({"Commit"}, t.Aanroepen)
    End Sub

    <Fact>
    Public Sub TryCommit_RollsBackAndRethrowsWhenCommitFails()
        Dim fout As New InvalidOperationException("commit mislukt")
        Dim t As New OpnameTransactie With {.CommitFout = fout}
        Assert.Same(fout, Assert.Throws(Of InvalidOperationException)(Sub() t.TryCommit()))
        Assert.Equal({"Commit", "Rollback"}, t.Aanroepen)
    End Sub
End Class
