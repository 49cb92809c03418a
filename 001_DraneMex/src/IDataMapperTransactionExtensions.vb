Imports WelbeLioDataMapper
Imports System.Runtime.CompilerServices

Public Module IDataMapperTransactionExtensions

    ''' <summary>
    ''' Deze methode zorgt ervoor dat als er een exceptie voorkomt bij deze 
    ''' transactie er een rollback wordt gedaan. Dit is een aanvulling op 
    ''' de reeds aanwezige using flow bij de transaction objecten van JalvoLio.
    ''' </summary>
    ''' <param name="t">De transaction.</param>
    <Extension()>
    Public Sub TryCommit(t As ITransaction)
        Try
            ' Rollback runs only when Commit throws.
            t.Commit()
        Catch ex As Exception
            t.Rollback()
            ' Throw without an argument rethrows the original exception with its stack trace.
            ' An exception from Rollback itself replaces it.
            Throw
        End Try
    End Sub
End Module
