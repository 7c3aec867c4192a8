<Collection("Servers")>
Public Class TableAdapterTests
    Private ReadOnly adapter As New MISProblemsTableAdapter
    Private ReadOnly started As New Date(2026, 12, 15, 10, 11, 12, 345)

    Private Function AddProblem(ds As SupportDeskDataSet, details As String) As SupportDeskDataSet.MISProblemsRow
        Dim row = ds.MISProblems.NewMISProblemsRow()
        row.ISPID = 7
        row.ProbDetails = details
        row.ProblemStarted = started
        ds.MISProblems.AddMISProblemsRow(row)
        Return row
    End Function

    <Fact>
    Public Sub UpdateWritesAddedChangedAndDeletedRowsThatFillReadsBack()
        Dim ds As New SupportDeskDataSet
        Dim changed = AddProblem(ds, "to change")
        Dim deleted = AddProblem(ds, "to delete")
        Assert.Equal(2, adapter.Update(ds))
        Assert.True(changed.ProbID > 0)
        Dim deletedId = deleted.ProbID
        changed.Remarks = "changed"
        deleted.Delete()
        Dim added = AddProblem(ds, "added")
        Assert.Equal(3, adapter.Update(ds.MISProblems))

        Dim read As New SupportDeskDataSet
        adapter.Fill(read.MISProblems)
        Assert.Null(read.MISProblems.FindByProbID(deletedId))
        Assert.Equal("changed", read.MISProblems.FindByProbID(changed.ProbID).Remarks)
        Dim row = read.MISProblems.FindByProbID(added.ProbID)
        Assert.Equal("added", row.ProbDetails)
        Assert.Equal(7, row.ISPID)
        Assert.Equal(started.AddMilliseconds(2), row.ProblemStarted)
        Assert.True(row.IsCatIDNull() AndAlso row.IsProblemSolvedNull() AndAlso row.IsRemarksNull())
    End Sub

    <Fact>
    Public Sub InsertUpdateAndDeleteWithColumnValues()
        Dim details = "by values " & Guid.NewGuid().ToString()
        Assert.Equal(1, adapter.Insert(1, Nothing, 3, details, started, Nothing, "none", 4, 5, Nothing))
        Dim id = adapter.GetData().Single(Function(r) r.Field(Of String)("ProbDetails") = details).ProbID

        Assert.Equal(1, adapter.Update(1, Nothing, 3, details, started, Nothing, "fixed", 4, 5, Nothing,
                                       id, 1, Nothing, 3, details, started, Nothing, "none", 4, 5, Nothing))
        Assert.Equal("fixed", adapter.GetData().FindByProbID(id).ActionsTaken)

        ' Original values that the database no longer holds delete nothing.
        Assert.Equal(0, adapter.Delete(id, 1, Nothing, 3, details, started, Nothing, "none", 4, 5, Nothing))
        Assert.Equal(1, adapter.Delete(id, 1, Nothing, 3, details, started, Nothing, "fixed", 4, 5, Nothing))
        Assert.Null(adapter.GetData().FindByProbID(id))
    End Sub

    <Fact>
    Public Sub SavingARowChangedMeanwhileThrowsConcurrencyViolation()
        Dim mine As New SupportDeskDataSet, theirs As New SupportDeskDataSet
        Dim row = AddProblem(mine, "shared")
        adapter.Update(mine)
        adapter.Fill(theirs.MISProblems)
        theirs.MISProblems.FindByProbID(row.ProbID).Remarks = "theirs"
        adapter.Update(theirs)

        row.Remarks = "mine"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(row))
        Assert.Equal("theirs", adapter.GetData().FindByProbID(row.ProbID).Remarks)
    End Sub
End Class
