''' <summary>
''' License check result: eLicenseOk (0), expiring soon, expired, or for another application.
''' </summary>
Public Enum enumLicensStatus
    eLicenseOk = 0
    eLicenseExpiresSoon = 1
    eLicenseExpired = 2
    eLicenseNotForThisApplication = 3
End Enum
