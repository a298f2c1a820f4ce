''' <summary>
''' Checks that each enum's member names map to fixed stored numbers, so renumbering or renaming a
''' member fails a case.
''' </summary>
Public Class EnumTests
    <Theory>
    <InlineData(GetType(enumLanguage), "En=0 Sv=1")>
    <InlineData(GetType(enumLicensStatus), "eLicenseOk=0 eLicenseExpiresSoon=1 eLicenseExpired=2 eLicenseNotForThisApplication=3")>
    <InlineData(GetType(enumLicensDownloadStatus), "eLicenseDownloadOk=0 eLicenseDownloadIncorrectData=1 eLicenseDownloadNoConnection=2")>
    <InlineData(GetType(enumVersionValidity), "eLocalNewer=0 eLatestInstalled=1 eServerNewer=2 eError=3")>
    <InlineData(GetType(enumLinjeTjocklek), "efin=1 etjock=3 egrov=5")>
    Public Sub MembersKeepTheirStoredNumbers(t As Type, expected As String)
        ' GetNames returns names ordered by value, so each expected string lists members in
        ' ascending order, e.g. egrov=5 last.
        Assert.Equal(expected, String.Join(" ", [Enum].GetNames(t).Select(Function(n) n & "=" & CInt([Enum].Parse(t, n)))))
    End Sub
End Class
