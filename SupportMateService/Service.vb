Public Class Service
    Implements IService

    Public Function GetAllMISproBlems() As SupportDeskDataSet Implements IService.GetAllMISproBlems
        Dim ds As New SupportDeskDataSet
        Dim adapter As New MISProblemsTableAdapter
        adapter.Fill(ds.MISProblems)
        Return ds
    End Function

    ' Writes the added, changed and deleted rows; False when a row was changed meanwhile or the
    ' database refuses the save.
    Public Function SaveAllMISproBlems(ByVal ds As SupportDeskDataSet) As Boolean Implements IService.SaveAllMISproBlems
        Dim adapter As New MISProblemsTableAdapter
        Try
            adapter.Update(ds)
        Catch ex As DBConcurrencyException
            Return False
        Catch ex As SqlClient.SqlException
            Return False
        End Try
        Return True
    End Function
End Class
