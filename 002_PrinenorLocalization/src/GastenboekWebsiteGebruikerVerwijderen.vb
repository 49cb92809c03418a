''' <summary>
''' Has five members numbered 0 to 4, from GeenAccountsGevonden to GebruikerSuccesvolVerwijderd.
''' </summary>
Public Enum GastenboekWebsiteGebruikerVerwijderen
    GeenAccountsGevonden
    Gebruikersnaam
    EmailAdres
    LaatstIngelogdOp
    GebruikerSuccesvolVerwijderd
End Enum
