''' <summary>
''' Declares 33 named constants with no explicit values, so each takes its position as its value,
''' from Annuleren = 0 to ZekerVeldSysteemVerwijderen = 32. Inserting, removing or reordering
''' members shifts the values of every later member.
''' </summary>
Public Enum ClubManagementVeld
    Annuleren
    AanHetOpslaan
    BestaalAlVeldNaam
    BetreftHalfVeld
    BetreftHeelVeld
    BetreftKwartVeld
    BestaatVeldDezeNaam
    ConfirmAccommodatieHalfVeld
    ConfirmAccommodatieHeelVeld
    ConfirmAccommodatieKwartVeld
    GeefVeldnaamOp
    HalfVeld
    HeelVeld
    NaamToeTeVoegenVeld
    Toevoegen
    Opgeslagen
    OpslaanVolgordeMislukt
    KwartVeld
    VeldOpslaan
    VeldNaam
    VeldHelftenOpslaan
    VeldKwartenOpslaan
    VeldToevoegenGrootte
    VerwijderenNietGelukt
    VeldNietVerwijderenOmdat
    VeldVerwijderenWedstrijdenGepland
    VeldNietVerwijderenIndirect
    VerwijderVeld
    VulIn
    WedstrijdInderictOok
    WedstrijdenGeplandStaan
    WijzigenOpsplitsen
    ZekerVeldSysteemVerwijderen

End Enum
