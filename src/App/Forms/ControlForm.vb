Namespace App.Forms
    Partial Class ControlForm
        Private Sub ControlForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            FillPages()
        End Sub

        ''' <summary>Each page's adapter fills its data set with every record.</summary>
        Private Sub FillPages()
            Me.Sheet1_SAETableAdapter.Fill(Me.DataSet1.CarFuel_tot)
            Me.Sheet2_METTableAdapter.Fill(Me.DataSet2.CarFuel_tot)
        End Sub

        Private Sub Sheet1_TableBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sheet1_TableBindingNavigatorSaveItem.Click
            Me.Validate()
            Me.Sheet1_SAEBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataSet1)
        End Sub

        Private Sub ToolStripButton45_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton45.Click
            Me.Validate()
            Me.Sheet2_METBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet2)
        End Sub
    End Class
End Namespace
