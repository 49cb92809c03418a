''' <summary>
''' Declares 44 named constants with implicit Integer values 0 through 43 in declaration order, so
''' AlleenGetallen is 0, which is also the value of a ClubTeam variable that is never assigned.
''' </summary>
Public Enum ClubTeam
    AlleenGetallen
    AlleenTeamleden
    AndereTeamsDezeClub
    AnderTeamKiezen
    BegintijdUrenOngeldig
    BegintijdMinutenOngeldig
    VanafTijd
    BijAanvangWedstrijd
    DagVoorWedstrijd
    EenDagNaWedstrijd
    EenWeekNaWedstrijd
    EindtijdUrenOngeldig
    EindtijdMinutenOngeldig
    GeenClubsGevonden
    GeefNaamOpTeam
    GeefAantalMinutenHelft
    GeefAantalMinutenRust
    HalfVeld
    HeelVeld
    HeleKleedkamer
    IngevuldeEmailNietGoed
    TekstBijfoto
    TekstenOpslaan
    TeamSamenGevoegd
    TeamIdGekopieerd
    TeamBestaatAl
    Teamfoto
    TeamVerwijderd
    TeamsSamenvoegen
    TeamKanNietVerwijderd
    KleedkamerDeel
    KiesTeamBlijven
    KiesTeamVerwijderen
    KiesTweeTeams
    KwartVeld
    Publiek
    MinutenVoorVeld
    MinutenNaVeld
    MinutenVoorKleedkamer
    MinutenNaKleedkamer
    NieuwTeam
    OpstellingAltijdZien
    VanafOpstellingBekend
    ''' <summary>
    ''' ZekerTeamVerwijderen is the last member, at 43; new members added after it leave every
    ''' earlier value unchanged.
    ''' </summary>
    ZekerTeamVerwijderen
End Enum
