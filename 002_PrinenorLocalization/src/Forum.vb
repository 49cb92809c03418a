''' <summary>
''' Has twenty-one members numbered 0 to 20. Categoriëen (1) contains ë, so every reference must
''' spell it with that exact character.
''' </summary>
Public Enum Forum
    Categorie
    Categoriëen
    GeefTopicOp
    GestartDoor
    LaatstePost
    NieuwTopic
    OngeldigeLogin
    Topic
    TopicAanmaken
    TopicSuccesvolAangemaakt
    TopicNietGevonden
    VulBerichtIn
    Posts
    Views
    Reageer
    GeregistreerdeGebruikerIdentiteitVastgesteld
    Door
    VandaagOm
    GisterenOm
    SchreefOp
    HetVolgende
End Enum
