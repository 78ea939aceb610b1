Imports Xunit

Public Class ProCheckTests
    <Fact>
    Public Sub GetIDGivesThisMachinesIDInEightGroups()
        Dim id = New ProCheck().GetID()
        ' The ID is eight groups of four uppercase hex digits, separated by dashes, and it is the
        ' same for every instance.
        Assert.Matches("^([0-9A-F]{4}-){7}[0-9A-F]{4}$", id)
        Assert.Equal(id, New ProCheck().GetID())
    End Sub

    <Fact>
    Public Sub CheckIDRefusesAWrongKeyAndMissingInput()
        Dim p As New ProCheck()
        Dim id = p.GetID()
        ' The machine ID used as the key is refused, as are an empty ID, an empty user and a
        ' licence count of 0.
        Assert.False(p.CheckID(id, "user", 1, id, "ITCP"))
        Assert.False(p.CheckID("", "user", 1, id, "ITCP"))
        Assert.False(p.CheckID(id, "", 1, id, "ITCP"))
        Assert.False(p.CheckID(id, "user", 0, id, "ITCP"))
    End Sub
End Class
