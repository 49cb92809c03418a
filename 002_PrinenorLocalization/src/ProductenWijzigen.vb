''' <summary>
''' Declares one Integer enumeration of 21 members numbered by position from 0 to 20;
''' TbProductPrijsRFV (19) and TbProductPrijsRV (20) are separate members.
''' </summary>
Public Enum ProductenWijzigen
    GeenAdvertentiesMelding
    VolgordeGewijzigd
    NaamOmschrijving
    UploadenFoto
    ZekerMaatVerwijderen
    VolgordeOpslaan
    ProductActief
    ProductInactief
    KiesCategorie
    Naam
    Omschrijving
    Extra
    Maat
    Prijs
    Foto
    SelectMenuItem1RFV
    SuccesVolToegevoegd
    TbProductNaamRFV
    TbProductOmschrijvingRFV
    TbProductPrijsRFV
    TbProductPrijsRV
End Enum
