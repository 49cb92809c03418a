''' <summary>
''' Has ten members numbered 0 to 9. EmailREV through GebruikersnaamCV are 4 to 7, the same numbers
''' they have in GebruikerWijzigen, though the two enums stay distinct types.
''' </summary>
Public Enum GebruikerAanmaken
    NieuweGebruikerAangemaakt
    AanmakenBtn
    AccountNogNietWordenGebruikt
    EmailGestuurdDaarinLink

    EmailREV
    EmailRFV
    GebruikerRFV
    GebruikersnaamCV
    RechtenToegewezen
    UitnodigingInstellen
End Enum
