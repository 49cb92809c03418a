''' <summary>
''' Has eleven members valued 0 to 10. Topic (3) and LaatstePost (6) differ from the members of the
''' same names in Forum, which are 7 and 4.
''' </summary>
Public Enum ForumBeheerTopics
    DeleteBtnConfirm
    GekozenCategorieTitelFormat
    InCategorieGeenTopics
    Topic
    KiesCategorieBtnTekst
    KiesCategorieCVErrorMessage
    LaatstePost
    SluitenBtnGeslotenTooltip
    SluitenBtnOpenTooltip
    StickyBtnNotStickyTooltip
    StickyBtnStickyTooltip
End Enum
