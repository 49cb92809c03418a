''' <summary>
''' Declares one Integer enumeration of ten members, valued 0 to 9 by their order.
''' </summary>
Public Enum RedirectsBeheren
    RedirectGewijzigd
    KiesPagina
    GeenRedirectGevonden
    KiesGeldigeInterne
    GeefUrlOp
    OpenenInNieuwVenster
    Opslaan
    Verwijzen
    InternePagina
    ExterneUrl
End Enum
