' Loads MIS problem rows from a remote service into a dataset shown in a grid, and sends the whole
' dataset back through the same service when the save button is clicked.
Imports SupportMateEntities
Imports SupportMateClient.SupportMateService

Public Class Form1

    Private Sub MISProblemsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MISProblemsBindingNavigatorSaveItem.Click
        ' Committing pending edits first puts the row being typed into the dataset before it is
        ' sent.
        Me.Validate()
        Me.MISProblemsDataGridView.EndEdit()
        Me.MISProblemsBindingSource.EndEdit()
        Dim serv As New ServiceClient
        If Not MISProblemsDataSet Is Nothing Then
            If serv.SaveAllMISproBlems(MISProblemsDataSet) = True Then
                MsgBox("saved")
                ' The service saved a copy: reload, so the grid holds what the database holds.
                Form1_Load(sender, e)
            Else
                MsgBox("Error Saving Record ")
            End If
        End If
        serv.Close()


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim serv As New ServiceClient
        ' Clearing before merging leaves only the rows the service returns.
        MISProblemsDataSet.Clear()
        MISProblemsDataSet.Merge(serv.GetAllMISproBlems())
        serv.Close()
    End Sub
End Class
