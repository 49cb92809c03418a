''' <summary>
''' Has twenty members numbered 0 to 19, and the blank lines leave no holes, so FUTypeErrorMessage
''' is 7 and UploadCsvBtnTekst is 19. Its first two members also have the values 0 and 1 in
''' FormulierVerwijderen and FormulierWijzigen, but those are distinct enum types.
''' </summary>
Public Enum FormulierImporteerInschrijvingen
    FormulierRFVErrorMessage
    FormulierTitelEnPeriodeFormat
    FormulierVraagDDLOptionFormat
    FormulierVraagDDLStandardOption

    FUCVErrorMessageDuplicates
    FUCVErrorMessageEncoding
    FUCVErrorMessageFileIsEmpty

    FUTypeErrorMessage

    ImporterenSuccesvolMelding
    KiesCsvBestandRFVErrorMessage
    KiesEenFormulier
    KiesFormulierBtnTekst
    KiesCsvBestand

    KoppelenCVErrorMessageChooseColumn
    KoppelenCVErrorMessageDuplicates
    KoppelenCVErrorMessageInvalidEmailFormat
    VerwerkImportBtnTekst
    Vraag
    CsvKolom
    UploadCsvBtnTekst
End Enum
