Public Class N4Main

    Private Sub N4Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Numbers4TableAdapter.Fill(Me.Numbers4DataSet.numbers4)
        Catch ex As Exception
            ToolStripLabel5.Text = ex.Message
        End Try
    End Sub

End Class
