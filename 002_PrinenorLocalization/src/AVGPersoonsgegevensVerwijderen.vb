''' <summary>
''' Values are positional: ConfirmTextLabelFormat is 0 and
''' VerwijderPersoonsgegevensVanPersoonSuccessMelding is 20. Insert new members only at the end.
''' </summary>
Public Enum AVGPersoonsgegevensVerwijderen
    ''' <summary>
    ''' With no explicit initializers, each member is one more than the one above it, so inserting a
    ''' member above PersoonEnkelvoud would move it from 3 to 4 and shift every later value.
    ''' </summary>
    ConfirmTextLabelFormat
    ConfirmTextCVErrorMessageFormat
    ObfuscatieVanPersoonNietToegestaanHtmlFormat
    PersoonEnkelvoud
    PersonenMeervoud
    PersonenMetEmailadresHeading
    PersonenZonderEmailadresHeading
    MeldingAantalPersonenMetEmailadresFormat
    MeldingAantalPersonenZonderEmailadresFormat
    MeldingAlgemeenHtml
    MeldingGeenActieNodig
    MeldingGeenPersonen
    MeldingVerwijderenMetEmailSuccess
    MeldingVerwijderenZonderEmailSuccess
    VerwijderenMetEmailBtnFormat
    VerwijderenZonderEmailBtnConfirm
    VerwijderenZonderEmailBtnFormat
    VerwijderenZonderEmailOptieNietTonenCBLabel
    VerwijderPersoonsgegevensVanPersoonConfirm
    VerwijderPersoonsgegevensVanPersoonBtnText
    ''' <summary>
    ''' A member added after this one would take 21 and leave all existing values unchanged.
    ''' </summary>
    VerwijderPersoonsgegevensVanPersoonSuccessMelding
End Enum
