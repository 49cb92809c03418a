''' <summary>
''' Has six members numbered 0 to 5. The blank line before End Enum adds no value.
''' </summary>
Public Enum FormulierVerwijderen
    FormulierRFVErrorMessage
    FormulierTitelEnPeriodeFormat
    FormulierVerwijderdMelding
    KiesFormulierBtnConfirm
    KiesFormulierBtnTekst
    KiesFormulierOmTeVerwijderen

End Enum
