''' <summary>
''' Result of a license download: eLicenseDownloadOk (0), incorrect data, or no connection.
''' </summary>
Public Enum enumLicensDownloadStatus
    eLicenseDownloadOk = 0
    eLicenseDownloadIncorrectData = 1
    eLicenseDownloadNoConnection = 2
End Enum
