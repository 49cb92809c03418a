''' <summary>
''' Has fifteen members valued 0 to 14 by position. Vraag is 0 and WijzigVraagButton is 14, and
''' reordering the members changes these numbers.
''' </summary>
Public Enum FaqAlgemeen
    Vraag
    Antwoord
    KiesButton
    KiesCategorieRFV
    KiesVraagRFV
    MaakVraagButton
    VerwijderVraagButton
    VraagAangemaaktMelding
    VraagLabel
    VragenDDLstandaard
    VraagRFVMelding
    VraagGewijzigdMelding
    VraagVerwijderdMelding
    VerwijderVraagButtonConfirm
    WijzigVraagButton
End Enum
