Namespace App.Forms
    Partial Class ControlForm
        ''' <summary>
        ''' Loading fills both pages before the form is first shown, so each grid starts with every
        ''' stored record.
        ''' </summary>
        Private Sub ControlForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            FillPages()
        End Sub

        ''' <summary>Each page's adapter fills its data set with every record.</summary>
        Private Sub FillPages()
            ' Each page has its own data set and adapter, and both are refilled here, so restore
            ' and pack, which change the file underneath, show on both pages.
            Me.Sheet1_SAETableAdapter.Fill(Me.DataSet1.CarFuel_tot)
            Me.Sheet2_METTableAdapter.Fill(Me.DataSet2.CarFuel_tot)
        End Sub

        Private Sub Sheet1_TableBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Sheet1_TableBindingNavigatorSaveItem.Click
            ' Validate commits the value still being typed in the focused cell, and EndEdit pushes
            ' the binding source's pending row into the table; without both, UpdateAll would not
            ' see the last edit.
            Me.Validate()
            Me.Sheet1_SAEBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataSet1)
        End Sub

        Private Sub BindingNavigator2SaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigator2SaveItem.Click
            Me.Validate()
            ' Page two saves only its own data set through its own manager, so unsaved changes on
            ' page one are not written by this button.
            Me.Sheet2_METBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataSet2)
        End Sub

        Private Sub BreezeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BreezeToolStripMenuItem.Click
            ' Each theme item sets the theme name for the whole application from a theme component
            ' on the form, not for this form alone.
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.BreezeTheme1.ThemeName
        End Sub

        Private Sub DesertToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DesertToolStripMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.DesertTheme1.ThemeName
        End Sub

        Private Sub Office2007BlueMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2007BlueMenuItem.Click
            ' Unlike its neighbours, this item sets the name as a literal instead of reading it
            ' from a theme component.
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = "Office2007Blue"
        End Sub

        Private Sub Office2007SilverMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2007SilverMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Office2007SilverTheme1.ThemeName
        End Sub

        Private Sub Office2007BlackMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2007BlackMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Office2007BlackTheme1.ThemeName
        End Sub

        Private Sub Office2010BlueMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2010BlueMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Office2010BlueTheme1.ThemeName
        End Sub

        Private Sub Office2010SilverMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2010SilverMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Office2010SilverTheme1.ThemeName
        End Sub

        Private Sub Office2010BlackMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Office2010BlackMenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Office2010BlackTheme1.ThemeName
        End Sub

        Private Sub Windows7MenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Windows7MenuItem.Click
            Telerik.WinControls.ThemeResolutionService.ApplicationThemeName = Me.Windows7Theme1.ThemeName
        End Sub

        ''' <summary>The database file that the adapters' connection names.</summary>
        Private ReadOnly Property DatabaseFile As String
            Get
                ' Only page one's connection is read, so backup, restore and pack act on the file
                ' that page one's adapter names.
                Return Me.Sheet1_SAETableAdapter.Connection.DataSource
            End Get
        End Property

        Private Sub BackupDataToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BackupDataToolStripMenuItem.Click
            ' The copy sits beside the database with .bak appended, so CarFuel.db gives
            ' CarFuel.db.bak; overwrite is on, so each backup replaces the previous one and only
            ' one is kept.
            IO.File.Copy(DatabaseFile, DatabaseFile & ".bak", True)
        End Sub

        Private Sub RestoreDataToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreDataToolStripMenuItem.Click
            ' If no backup exists, File.Copy throws before anything changes; otherwise the live
            ' file is replaced and both pages are refilled, because their data sets still hold the
            ' rows read before the copy.
            IO.File.Copy(DatabaseFile & ".bak", DatabaseFile, True)
            FillPages()
        End Sub

        Private Sub PackDatabasesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PackDatabasesToolStripMenuItem.Click
            ' The pack runs through page one's connection, and then both pages are refilled from
            ' the compacted file.
            Me.Sheet1_SAETableAdapter.Connection.PackDatabase()
            FillPages()
        End Sub

        Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
            With My.Application.Info
                MessageBox.Show(.Title & " " & .Version.ToString() & vbCrLf & .Description, "About " & .Title)
            End With
        End Sub
    End Class
End Namespace
