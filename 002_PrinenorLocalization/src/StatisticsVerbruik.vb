''' <summary>
''' Declares one Integer enumeration of eleven members, valued 0 to 10 in declaration order.
''' </summary>
Public Enum StatisticsVerbruik
    DataverkeerInMb
    SchijfruimteInMb
    WordtGeladen
    DownloadPNG
    DownloadJPEG
    DownloadPDF
    DownloadSVG
    Reset
    Schijf
    Email
    Database
End Enum
