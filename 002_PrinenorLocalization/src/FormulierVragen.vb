''' <summary>
''' Has twenty-two members numbered 0 to 21 by position. Adresgegevens is 0, TekstveldMinderDanAcht
''' is 14 and WeinigTekst is 21, so inserting a member renumbers every member after it.
''' </summary>
Public Enum FormulierVragen
    Adresgegevens
    AfdelingDropdown
    BedragPerEenheid
    BestandUploaden
    BetalingVelden
    CheckboxLijstPrijs
    DatumTekstveld
    TijdTekstveld
    DropdownLijst
    DropdownMetPrijs
    EmailTekstveld
    GrootTekstveld
    ItemSelecteren
    Rekeningnummer
    TekstveldMinderDanAcht
    MeerdereItemsSelecteren
    MultipleChoice
    NormaalTekstveld
    NumeriekTekstveld
    Overig
    VeelTekst
    WeinigTekst
End Enum
