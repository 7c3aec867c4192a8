Imports System.Reflection
Imports System.Windows.Forms
Imports SupportMateClient

' Through Form1 as the program starts it, against the host and the stand-in.
<Collection("Servers")>
Public Class ClientTests
    Private ReadOnly adapter As New MISProblemsTableAdapter

    Private Shared Function OpenForm() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub Edit(form As Form1, id As Integer, column As String, value As Object)
        form.MISProblemsBindingSource.Position = form.MISProblemsBindingSource.Find("ProbID", id)
        CType(form.MISProblemsBindingSource.Current, DataRowView)(column) = value
    End Sub

    ' Presses Save and closes the message box that it opens, answering the box's text.
    Private Shared Function PressSave(form As Form1) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                           message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            form.MISProblemsBindingNavigatorSaveItem.PerformClick()
        End Using
        Return message
    End Function

    <Fact>
    Public Sub LoadShowsEveryProblemInTheGrid()
        Servers.InsertProblem("shown " & Guid.NewGuid().ToString())
        Using form = OpenForm()
            Dim shown = form.MISProblemsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value))
            Assert.Equal(adapter.GetData().Select(Function(r) r.ProbID), shown)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheFormsChangesAndSaysSavedAgainAfterMoreEdits()
        Dim deletedId = Servers.InsertProblem("delete " & Guid.NewGuid().ToString())
        Dim changedId = Servers.InsertProblem("change " & Guid.NewGuid().ToString())
        Dim details = "added " & Guid.NewGuid().ToString()
        Using form = OpenForm()
            form.BindingNavigatorAddNewItem.PerformClick()
            CType(form.MISProblemsBindingSource.Current, DataRowView)("ProbDetails") = details
            Edit(form, changedId, "Remarks", "changed")
            form.MISProblemsBindingSource.Position = form.MISProblemsBindingSource.Find("ProbID", deletedId)
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("saved", PressSave(form))

            Dim table = adapter.GetData()
            Assert.Equal("changed", table.FindByProbID(changedId).Remarks)
            Assert.Null(table.FindByProbID(deletedId))
            Dim addedId = table.Single(Function(r) r.Field(Of String)("ProbDetails") = details).ProbID
            Assert.NotNull(form.MISProblemsDataSet.MISProblems.FindByProbID(addedId))

            Edit(form, addedId, "Remarks", "again")
            Edit(form, changedId, "Remarks", "changed again")
            Assert.Equal("saved", PressSave(form))
            table = adapter.GetData()
            Assert.Equal("again", table.Single(Function(r) r.Field(Of String)("ProbDetails") = details).Remarks)
            Assert.Equal("changed again", table.FindByProbID(changedId).Remarks)
        End Using
    End Sub

    <Fact>
    Public Sub SaveOfARowChangedMeanwhileSaysErrorSavingRecord()
        Dim id = Servers.InsertProblem("conflict " & Guid.NewGuid().ToString())
        Using form = OpenForm()
            Dim theirs = adapter.GetData()
            theirs.FindByProbID(id).Remarks = "theirs"
            adapter.Update(theirs)

            Edit(form, id, "Remarks", "mine")
            Assert.Equal("Error Saving Record ", PressSave(form))
        End Using
        Assert.Equal("theirs", adapter.GetData().FindByProbID(id).Remarks)
    End Sub

    ' Mono does not implement ContainerControl.Validate: the value still in the grid's editing
    ' control is sent only if Save commits the grid's edit itself.
    <Fact>
    Public Sub SaveSendsTheValueStillBeingTypedInACell()
        Dim id = Servers.InsertProblem("typed " & Guid.NewGuid().ToString())
        Using form = OpenForm()
            Dim grid = form.MISProblemsDataGridView
            grid.CurrentCell = grid.Rows(form.MISProblemsBindingSource.Find("ProbID", id)).Cells("DataGridViewTextBoxColumn11")
            grid.BeginEdit(True)
            grid.EditingControl.Text = "typed"
            Assert.Equal("saved", PressSave(form))
        End Using
        Assert.Equal("typed", adapter.GetData().FindByProbID(id).Remarks)
    End Sub

    ' Rows come from the navigator's Add alone; under Mono the grid's new-row line ends the client
    ' or adds blank rows that Save inserts.
    <Fact>
    Public Sub AddOnAnEmptyGridThenSaveSavesTheRow()
        Dim everything = adapter.GetData()
        For Each row In everything.ToList()
            row.Delete()
        Next
        adapter.Update(everything)
        Dim details = "first " & Guid.NewGuid().ToString()
        Using form = OpenForm()
            form.BindingNavigatorAddNewItem.PerformClick()
            CType(form.MISProblemsBindingSource.Current, DataRowView)("ProbDetails") = details
            Assert.Equal("saved", PressSave(form))
            Assert.Equal(1, form.MISProblemsDataGridView.Rows.Count)
        End Using
        Assert.Equal({details}, adapter.GetData().Select(Function(r) r.Field(Of String)("ProbDetails")))
    End Sub

    <Fact>
    Public Sub DeletingTheLastRowThenSaveLeavesNoBlankRow()
        Dim id = Servers.InsertProblem("last " & Guid.NewGuid().ToString())
        Dim others = adapter.GetData().Select(Function(r) r.ProbID).Where(Function(i) i <> id).ToList()
        Using form = OpenForm()
            form.MISProblemsBindingSource.MoveLast()
            Assert.Equal(id, CType(form.MISProblemsBindingSource.Current, DataRowView)("ProbID"))
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("saved", PressSave(form))
        End Using
        Assert.Equal(others, adapter.GetData().Select(Function(r) r.ProbID))
    End Sub
End Class
