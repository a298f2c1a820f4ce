''' <summary>
''' Outcome of comparing the local version with the server's, or eError on failure.
''' </summary>
Public Enum enumVersionValidity
    eLocalNewer = 0
    eLatestInstalled = 1
    eServerNewer = 2
    eError = 3
End Enum
