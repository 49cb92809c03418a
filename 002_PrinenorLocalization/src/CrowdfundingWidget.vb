''' <summary>
''' Has seven members numbered 0 to 6. The blank lines leave no gaps, so CrowdfundingOverzicht is 6.
''' </summary>
Public Enum CrowdfundingWidget
    Stand
    Doel
    Donateurs
    DagenTeGaan
    DoneerNu

    GeenCrowdfundingCampagne

    CrowdfundingOverzicht
End Enum
