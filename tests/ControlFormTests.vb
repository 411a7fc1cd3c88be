Imports System.Windows.Forms
Imports App.Forms

Public Class ControlFormTests
    Public Sub New()
        ' xUnit builds a new instance for every test, so each test starts on a fresh copy of the
        ' database holding the three seed fill-ups.
        UseCopy()
    End Sub

    Private Shared Function Ids(grid As DataGridView) As Decimal()
        ' This reads each grid row's id cell in display order; CDec of a blank cell would throw,
        ' so it relies on the grid having no empty new-row line.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CDec(row.Cells("id").Value)).ToArray()
    End Function

    <Fact>
    Public Sub TheProgramStartsWithControlFormShowingTheLogAndReleasesItOnClose()
        Dim shown As Decimal() = Nothing
        Dim form As ControlForm = Nothing
        Dim componentsDisposed = False
        Dim closeFirstWindow As EventHandler =
            Sub()
                ' Idle fires many times while the message loop runs; the check on shown makes the
                ' handler act only once, on the first idle after the main form is open.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    form = CType(Application.OpenForms(0), ControlForm)
                    shown = Ids(form.RadGridView1)
                    ' Hooking the binding source's Disposed event shows whether closing the form
                    ' also disposed the components it owns.
                    AddHandler form.Sheet1_SAEBindingSource.Disposed, Sub() componentsDisposed = True
                    form.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeFirstWindow
        Try
            ' This runs the application as it starts for real; Run returns only after closing the
            ' main form ends the message loop.
            Call New Global.My.MyApplication().Run({})
        Finally
            RemoveHandler Application.Idle, closeFirstWindow
        End Try
        Assert.Equal({1D, 2D, 3D}, shown)
        Assert.True(form.IsDisposed)
        Assert.True(componentsDisposed)
    End Sub

    <Fact>
    Public Sub EachPageShowsTheLogAndPageOneSavesAnAddedRow()
        Using form As New ControlForm()
            form.Show()
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView1))
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView2))

            ' Add new puts a new row into page one's table and makes it current, so the cell set
            ' on CurrentRow belongs to it; after saving, the row is expected as id 4, after the
            ' seeded ids 1 to 3.
            form.BindingNavigatorAddNewItem.PerformClick()
            form.RadGridView1.CurrentRow.Cells("brand_model").Value = "Kia Rio"
            form.Sheet1_TableBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal("Kia Rio", Scalar("SELECT brand_model FROM CarFuel_tot WHERE id = 4"))
    End Sub

    <Fact>
    Public Sub ThemeItemsApplyTheThemeTheyName()
        Using form As New ControlForm()
            For Each item As ToolStripMenuItem In form.ThemesToolStripMenuItem.DropDownItems
                item.PerformClick()
                ' The check removes spaces from the item text, so a text of "Office 2007 Blue"
                ' matches the theme name "Office2007Blue".
                Assert.Equal(item.Text.Replace(" ", ""), Telerik.WinControls.ThemeResolutionService.ApplicationThemeName)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheBackedUpRecords()
        Using form As New ControlForm()
            form.Show()
            form.BackupDataToolStripMenuItem.PerformClick()
            ' Deleting the current row and saving leaves two records in the file while the backup
            ' still holds three; restore must bring all three back on both pages and in the file.
            form.BindingNavigatorDeleteItem.PerformClick()
            form.Sheet1_TableBindingNavigatorSaveItem.PerformClick()
            Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM CarFuel_tot"))

            form.RestoreDataToolStripMenuItem.PerformClick()
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView1))
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView2))
        End Using
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM CarFuel_tot"))
    End Sub

    <Fact>
    Public Sub PackKeepsEveryRecord()
        Using form As New ControlForm()
            form.Show()
            ' Packing must lose no rows: page one still shows ids 1 to 3, and the file still
            ' counts three after the form is disposed.
            form.PackDatabasesToolStripMenuItem.PerformClick()
            Assert.Equal({1D, 2D, 3D}, Ids(form.RadGridView1))
        End Using
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM CarFuel_tot"))
    End Sub

    <Fact>
    Public Sub AboutShowsTitleVersionAndDescription()
        Dim shown As String = Nothing
        Dim readAndClose As EventHandler =
            Sub()
                ' The message box is the only open form that is not a ControlForm; Idle still
                ' fires while MessageBox.Show waits in its modal loop, so this handler can read
                ' the box and close it.
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) TypeOf open IsNot ControlForm)
                If dialog IsNot Nothing Then
                    ' Mono's message box keeps its text in this field.
                    shown = dialog.Text & "|" & CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog))
                    dialog.Close()
                End If
            End Sub
        AddHandler Application.Idle, readAndClose
        Try
            Using form As New ControlForm()
                form.Show()
                form.AboutToolStripMenuItem.PerformClick()
            End Using
        Finally
            RemoveHandler Application.Idle, readAndClose
        End Try
        ' The handler joins the caption and the box text with "|", so the expected value is the
        ' caption, a bar, then the two text lines.
        Assert.Equal("About Car Fuel Log|Car Fuel Log 1.0.0.0" & vbCrLf & "Keeps a log of a car's fill-ups.", shown)
    End Sub
End Class
