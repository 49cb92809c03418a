''' <summary>
''' Has seven members numbered 0 to 6, with VerwijderGebruikerConfirm last at 6.
''' </summary>
Public Enum GebruikerVerwijderen
    GebruikeraccountVerwijderen
    GebruikerVerwijderdMelding
    KiesGebruikerVerwijderen
    KiesEenGebruiker
    GeenOnderliggende
    VerwijderBtn
    VerwijderGebruikerConfirm
End Enum
