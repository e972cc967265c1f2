' Declares the option sets for choosing an Office application and for how routes or leases load.
Imports MelviTix

Public Enum MSApplications
    WORD
    ACCESS
    EXCEL
    OUTLOOK
End Enum

Public Enum RouteLoadOptions
    Normal
    Retrieve
    Create
    Change
End Enum

Public Enum LeaseLoadOptions
    All
    Leases
    LeasesWithINA
    Wells
    WellsWithINA
End Enum
