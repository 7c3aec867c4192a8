Imports SupportMateClient.SupportMateService

' Through the host's endpoint, as the client reaches it.
<Collection("Servers")>
Public Class ServiceTests
    Private ReadOnly adapter As New MISProblemsTableAdapter
    Private ReadOnly service As New ServiceClient

    <Fact>
    Public Sub GetAllReturnsTheDatabaseRows()
        Dim id = Servers.InsertProblem("get " & Guid.NewGuid().ToString())
        Dim ds = service.GetAllMISproBlems()
        Assert.Equal(adapter.GetData().Select(Function(r) r.ProbID).OrderBy(Function(i) i), ds.MISProblems.Select(Function(r) r.ProbID).OrderBy(Function(i) i))
        Dim row = ds.MISProblems.FindByProbID(id)
        Assert.Equal(New Date(2026, 1, 2, 3, 4, 5), row.ProblemStarted)
        Assert.True(row.IsPRIDNull())
    End Sub

    <Fact>
    Public Sub SaveAllWritesAddedChangedAndDeletedRows()
        Dim changedId = Servers.InsertProblem("change " & Guid.NewGuid().ToString())
        Dim deletedId = Servers.InsertProblem("delete " & Guid.NewGuid().ToString())
        Dim ds = service.GetAllMISproBlems()
        ds.MISProblems.FindByProbID(changedId).Remarks = "changed"
        ds.MISProblems.FindByProbID(deletedId).Delete()
        Dim details = "added " & Guid.NewGuid().ToString()
        ds.MISProblems.AddMISProblemsRow(1, 2, 3, details, Date.Today, Date.Today, "done", 4, 5, "new")

        Assert.True(service.SaveAllMISproBlems(ds))
        Dim table = adapter.GetData()
        Assert.Equal("changed", table.FindByProbID(changedId).Remarks)
        Assert.Null(table.FindByProbID(deletedId))
        Assert.Equal("new", table.Single(Function(r) r.Field(Of String)("ProbDetails") = details).Remarks)
    End Sub

    <Fact>
    Public Sub SaveAllOfARowChangedMeanwhileAnswersFalse()
        Dim id = Servers.InsertProblem("conflict " & Guid.NewGuid().ToString())
        Dim ds = service.GetAllMISproBlems()
        Dim theirs = adapter.GetData()
        theirs.FindByProbID(id).Remarks = "theirs"
        adapter.Update(theirs)

        ds.MISProblems.FindByProbID(id).Remarks = "mine"
        Assert.False(service.SaveAllMISproBlems(ds))
        Assert.Equal("theirs", adapter.GetData().FindByProbID(id).Remarks)
    End Sub
End Class
