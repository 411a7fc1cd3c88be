Imports System.Windows.Forms
Imports App.Forms

Public Class ControlFormTests
    Public Sub New()
        UseCopy()
    End Sub

    Private Shared Function Ids(grid As DataGridView) As Decimal()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CDec(row.Cells("id").Value)).ToArray()
    End Function

    <Fact>
    Public Sub TheProgramStartsWithControlFormShowingTheLog()
        Dim shown As Decimal() = Nothing
        Dim closeFirstWindow As EventHandler =
            Sub()
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    Dim form = CType(Application.OpenForms(0), ControlForm)
                    shown = Ids(form.RadGridView1)
                    form.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeFirstWindow
        Try
            Call New Global.My.MyApplication().Run({})
        Finally
            RemoveHandler Application.Idle, closeFirstWindow
        End Try
        Assert.Equal({1D, 2D, 3D}, shown)
    End Sub

    <Fact>
    Public Sub EachPageShowsTheLogAndPageOneSavesAnAddedRow()
        Using form As New ControlForm()
            form.Show()
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView1))
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView2))

            form.BindingNavigatorAddNewItem.PerformClick()
            form.RadGridView1.CurrentRow.Cells("brand_model").Value = "Kia Rio"
            form.Sheet1_TableBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal("Kia Rio", Scalar("SELECT brand_model FROM CarFuel_tot WHERE id = 4"))
    End Sub
End Class
