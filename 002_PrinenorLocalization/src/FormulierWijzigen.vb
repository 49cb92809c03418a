''' <summary>
''' Has eight members numbered 0 to 7. FormulierZonderVerloopdatum, FormulierMetVerloopdatum and
''' VerlopenFormulier take 5, 6 and 7.
''' </summary>
Public Enum FormulierWijzigen
    FormulierRFVErrorMessage
    FormulierTitelEnPeriodeFormat
    HetFormulierOpgeslagen
    KiesEenFormulier
    KiesFormulierBtnTekst
    FormulierZonderVerloopdatum
    FormulierMetVerloopdatum
    VerlopenFormulier
End Enum
