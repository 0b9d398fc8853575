''' <summary>
''' Status of an account service; the numbers are the AccountDB status ids.
''' </summary>
Public Enum ServiceStatus
    Pending = 0
    Active = 1
    Cancelled = 2
    Suspended = 3
End Enum

Public Enum InvoiceStatus
    Unpaid = 0
    Paid = 1
End Enum

''' <summary>
''' Motor club a TowMagic user is linked to (DAAUserMC.BSMC_ID). Ids above 6 are the clubs that
''' need TowMagic Pro.
''' </summary>
Public Enum MotorClubSource
    AutoClub = 1
    InsuranceNetwork = 2
    DealerNetwork = 3
    FleetNetwork = 4
    RoadsidePlan = 5
    ClubDirect = 6
    DigitalDispatch = 7
    DigitalDispatchPlus = 8
End Enum
