''' <summary>
''' Has six members numbered 0 to 5. Its FormulierRFVErrorMessage is 3, not the 0 it has in the
''' neighbouring form enums.
''' </summary>
Public Enum FormulierLegen
    AantalKeerIngevuldFormat
    FormulierInvullingVerwijderen
    FormulierLegenConfirm
    FormulierRFVErrorMessage
    FormulierSuccesLeeg
    KiesFormulierBtnTekst
End Enum
