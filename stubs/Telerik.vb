' Stand-in for Telerik UI for WinForms, which no package registry serves: only the types the fuel
' log names, each handing on to its Windows Forms counterpart. Theming is a renderer and is not
' rebuilt: applying a theme only records its name in ThemeResolutionService.ApplicationThemeName.
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI
    Public Class RadForm
        Inherits Form
    End Class

    Public Class RadPageView
        Inherits TabControl
    End Class

    Public Class RadPageViewPage
        Inherits TabPage
    End Class

    ''' <summary>Rows are added with the navigator's Add new: Mono's DataGridView backs its own
    ''' new-row line with a pending AddNew that hides the rows a later Fill brings. Mono's
    ''' BindingSource.AddNew leaves the position where it was, so the grid moves it to the new row.</summary>
    Public Class RadGridView
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
        End Sub

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim source = TryCast(DataSource, BindingSource)
            If source IsNot Nothing Then AddHandler source.ListChanged, AddressOf SourceListChanged
        End Sub

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            Dim source = CType(sender, BindingSource)
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then source.Position = e.NewIndex
        End Sub
    End Class
End Namespace

Namespace Telerik.WinControls
    Public Class RadThemeManager
        Inherits Component
    End Class

    Public NotInheritable Class ThemeResolutionService
        Public Shared Property ApplicationThemeName As String
    End Class
End Namespace

Namespace Telerik.WinControls.Themes
    ''' <summary>A theme component; its name is its class name without "Theme".</summary>
    Public MustInherit Class ThemeComponent
        Inherits Component

        Public ReadOnly Property ThemeName As String
            Get
                Return Me.GetType().Name.Replace("Theme", "")
            End Get
        End Property
    End Class

    Public Class BreezeTheme
        Inherits ThemeComponent
    End Class

    Public Class DesertTheme
        Inherits ThemeComponent
    End Class

    Public Class Office2007BlackTheme
        Inherits ThemeComponent
    End Class

    Public Class Office2007SilverTheme
        Inherits ThemeComponent
    End Class

    Public Class Office2010BlackTheme
        Inherits ThemeComponent
    End Class

    Public Class Office2010BlueTheme
        Inherits ThemeComponent
    End Class

    Public Class Office2010SilverTheme
        Inherits ThemeComponent
    End Class

    Public Class Windows7Theme
        Inherits ThemeComponent
    End Class
End Namespace
