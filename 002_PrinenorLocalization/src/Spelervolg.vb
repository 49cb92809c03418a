''' <summary>
''' Declares one Integer enumeration of 41 members, numbered by position from 0 to 40.
''' </summary>
Public Enum Spelervolg
    AfwezigheidDoorgeven
    VulDatumIn
    KiesGeldigeDatum
    KiesEindDatum
    KiesGeldigeEindDatum
    RedenAfwezig
    KiesRedenAfwezig
    Periode
    Datum
    TotEnMet
    TotHeden
    PersonenAfwezig
    Reden
    AfwezigVoor
    KorteToelichting
    AfwezigheidOverzicht
    GeenAfwezigheidDoorgegeven
    Persoon
    ZekerAfwezigheidVerwijderen
    ToonMeerItems
    AfwezigheidSuccesvolToegevoegd
    AfwezigheidSuccesvolGewijzigd
    AfwezigheidSuccesvolVerwijderd
    ConflictAfwezigheidDienst
    SelecteerEenReden
    AfwezigheidVerwijderdVoorOnderstaand
    AfwezigheidVerwijderdVoor
    GekozenDatumToekomst
    NieuweAanwezigheidVoor
    WebsiteNieuweAanwezigheid
    AfwezigheidGewijzigdVoor
    AfwezigheidGewijzigdWebsite
    BesteTrainer
    ''' <summary>
    ''' ToelichtingSpeler is 33 here, 1 in SpelerOpstelling and 8 in SpelerTrainingen; the shared
    ''' name links nothing between them.
    ''' </summary>
    ToelichtingSpeler
    AutomatischGegenereerdBericht
    Heden
    Dag
    ''' <summary>
    ''' Van (37) and Tot (38) are adjacent only because of their position in the list.
    ''' </summary>
    Van
    Tot
    Beschikbaarheid
    TijdKiezen
End Enum
