''' <summary>The layout rule that Save rests on: DockSettingsValid of the code-behind.</summary>
Public Class DockSettingsTests

    ''' <summary>
    ''' Four zones, Zone1 to Zone4 in order, each written as zone:panel:flag and separated by
    ''' semicolons.
    ''' </summary>
    Private Const Valid As String = "Zone1:Search Passwords:True;Zone2:Favorite Passwords:False;Zone3:Recent Passwords:True;Zone4:Favorite Password Lists:False"

    <Fact>
    Public Sub AcceptsFourZonesInOrderWithKnownPanelsAndTrueOrFalse()
        ' The code-behind is created directly, with no request or running program.
        Assert.True(New admin_useraccountpolicies_add().DockSettingsValid(Valid))
    End Sub

    ''' <summary>
    ''' Each row breaks one part of Valid: only three zones, a missing flag, Zone1 and Zone2
    ''' swapped, an unknown panel, and Yes as the flag.
    ''' </summary>
    <Theory>
    <InlineData("Zone1:Search Passwords:True;Zone2:Favorite Passwords:False;Zone3:Recent Passwords:True")>
    <InlineData("Zone1:Search Passwords;Zone2:Favorite Passwords:False;Zone3:Recent Passwords:True;Zone4:Favorite Password Lists:False")>
    <InlineData("Zone2:Search Passwords:True;Zone1:Favorite Passwords:False;Zone3:Recent Passwords:True;Zone4:Favorite Password Lists:False")>
    <InlineData("Zone1:Search Passwords:True;Zone2:Favorite Passwords:False;Zone3:Recent Passwords:True;Zone4:Statistics:False")>
    <InlineData("Zone1:Search Passwords:True;Zone2:Favorite Passwords:Yes;Zone3:Recent Passwords:True;Zone4:Favorite Password Lists:False")>
    Public Sub RefusesEveryOtherText(ByVal text As String)
        Assert.False(New admin_useraccountpolicies_add().DockSettingsValid(text))
    End Sub

End Class
