' Stand-in for the WelbeLioDataMapper library, which is not served: only the members that
' DraneMex's TryCommit calls. The library's caller hands in the transaction that implements it.
Public Interface ITransaction
    Sub Commit()
    Sub Rollback()
End Interface
