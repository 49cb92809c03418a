''' <summary>
''' Has nineteen members valued 0 to 18, with no gaps at the blank lines. NietBetaald is 3 and
''' ExporterenStatusNietBetaald is 18; they are separate constants despite their similar names.
''' </summary>
Public Enum FormulierExporteren
    FormulierResultatenBekijkenExporteren
    FormulierNiemandIngevuld
    Bekijk
    NietBetaald
    PrintDitResultaat

    Betaling
    IngevuldDoor
    TransactieBedrag
    SisowTransactieId
    Betaald
    Betalingsbewijs
    GegevenAntwoord

    ExporteerResultaten
    IngevuldOp

    ExporterenAantalKeerIngevuldFormat
    ExporterenOptGroupEnumAfgelopen
    ExporterenOptGroupEnumHuidig
    ExporterenStatusBetaald
    ExporterenStatusNietBetaald
End Enum
